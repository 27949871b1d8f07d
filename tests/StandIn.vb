''' <summary>
''' Starts the SQL Server stand-in of stubs/ in the test process, on a new database made from
''' db/cSupport.sql and the test's own rows, and points the program's connection string at it.
''' </summary>
Public NotInheritable Class StandIn
    Implements IDisposable

    Private ReadOnly server As SqlServerStandIn.TdsServer
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))

    Public Sub New(ByVal rows As String)
        Directory.CreateDirectory(folder)
        Dim rowsFile As String = Path.Combine(folder, "rows.sql")
        File.WriteAllText(rowsFile, rows)
        Dim root As String = AppDomain.CurrentDomain.BaseDirectory
        While Not File.Exists(Path.Combine(root, "db", "cSupport.sql"))
            root = Path.GetDirectoryName(root.TrimEnd(Path.DirectorySeparatorChar))
        End While
        server = New SqlServerStandIn.TdsServer(0, Path.Combine(folder, "cSupport.db"), {Path.Combine(root, "db", "cSupport.sql"), rowsFile})
        server.Start()
        WindowsApplication1.My.MySettings.Default("cSupportConnectionString") = "Data Source=localhost," & server.Port & ";Initial Catalog=cSupport;User ID=test;Password=test"
    End Sub

    ''' <summary>Runs a statement on the stand-in, as another user of the database would.</summary>
    Public Function Execute(ByVal sql As String) As Object
        Using connection As New SqlConnection(WindowsApplication1.My.MySettings.Default.cSupportConnectionString), command As New SqlCommand(sql, connection)
            connection.Open()
            Return command.ExecuteScalar()
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        SqlConnection.ClearAllPools()
        server.Stop()
    End Sub

End Class
