Imports System.Configuration
Imports System.Data.SqlClient
Imports System.Diagnostics
Imports System.Threading

''' <summary>
''' Starts the SQL Server stand-in of stubs/SqlServer (built with the solution) on the port of
''' the connection string in App.config, with GarroRoSchema.sql and a new SQLite file.
''' </summary>
Public Class SqlServerStandIn
    Implements IDisposable

    Private ReadOnly _process As Process
    Public ReadOnly ConnectionString As String = ConfigurationManager.ConnectionStrings("GarroRo.My.MySettings.Test_9201ConnectionString").ConnectionString

    Public Sub New()
        Dim root = AppDomain.CurrentDomain.BaseDirectory
        Do Until File.Exists(Path.Combine(root, "BackEnd.slnx"))
            root = Path.GetDirectoryName(root.TrimEnd("/"c))
        Loop
        Dim port = New SqlConnectionStringBuilder(ConnectionString).DataSource.Split(","c)(1)
        Dim folder = Path.Combine(Path.GetTempPath(), "garroro-tests-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Dim start As New ProcessStartInfo("dotnet", String.Format("""{0}"" --port {1} --db ""{2}"" ""{3}""",
            Path.Combine(root, "stubs", "SqlServer", "bin", "Debug", "net10.0", "SqlServer.dll"), port,
            Path.Combine(folder, "test.sqlite"), Path.Combine(root, "003_GarroRo", "src", "GarroRoSchema.sql")))
        start.UseShellExecute = False
        start.RedirectStandardOutput = True
        _process = Process.Start(start)
        Dim output As New List(Of String)
        Dim line = _process.StandardOutput.ReadLine()
        Do Until line Is Nothing OrElse line.Contains("listening")
            output.Add(line)
            line = _process.StandardOutput.ReadLine()
        Loop
        If line Is Nothing Then Throw New InvalidOperationException("SqlServer stand-in did not start: " & String.Join(vbLf, output))
        ' Mono's settings provider reads the config file of the entry assembly, and a test domain
        ' has none, so the connection string of App.config is handed to My.Settings here.
        Dim settings = Type.GetType("GarroRo.My.MySettings, GarroRo").GetProperty("Default").GetValue(Nothing)
        CType(settings, ApplicationSettingsBase)("Test_9201ConnectionString") = ConnectionString
        Dim drain As New Thread(Sub() _process.StandardOutput.ReadToEnd())
        drain.IsBackground = True
        drain.Start()
    End Sub

    Public Function Query(sql As String) As DataTable
        Dim table As New DataTable()
        Using adapter As New SqlDataAdapter(sql, ConnectionString)
            adapter.Fill(table)
        End Using
        Return table
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not _process.HasExited Then _process.Kill()
    End Sub
End Class
