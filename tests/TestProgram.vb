Imports System.Net
Imports System.Net.Sockets
Imports ZenveNo

' Starts the program as far as the tests need it, once per run: the database stand-in on a free
' port with a new database file, the program's connection string pointed at it, then frmMain's
' Load (language, log source, the licence check that ends it without a dongle) and InitStart.
Friend Module TestProgram
    Private _server As Process
    Friend Repo As String
    Friend DatabaseFile As String

    Friend Sub Start()
        If _server IsNot Nothing Then Return
        Repo = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", ".."))
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim port As Integer = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
        DatabaseFile = IO.Path.Combine(IO.Path.GetTempPath(), "zenveno-" & Guid.NewGuid().ToString("N") & ".db")

        Dim dll As String = IO.Path.Combine(Repo, "stubs", "SqlServer", "bin", "Debug", "net10.0", "SqlServer.dll")
        Dim schema As String = IO.Path.Combine(Repo, "src", "Database", "CD.sql")
        Dim psi As New ProcessStartInfo("dotnet", String.Format("""{0}"" {1} ""{2}"" ""{3}""", dll, port, DatabaseFile, schema))
        psi.UseShellExecute = False
        psi.RedirectStandardOutput = True
        Dim ready As New Threading.ManualResetEvent(False)
        _server = New Process With {.StartInfo = psi}
        AddHandler _server.OutputDataReceived, Sub(s, e) If e.Data IsNot Nothing AndAlso e.Data.StartsWith("listening") Then ready.Set()
        _server.Start()
        _server.BeginOutputReadLine()
        AddHandler AppDomain.CurrentDomain.DomainUnload, AddressOf StopServer
        AddHandler AppDomain.CurrentDomain.ProcessExit, AddressOf StopServer
        If Not ready.WaitOne(60000) Then Throw New InvalidOperationException("the database stand-in did not start")

        Global.ZenveNo.My.MySettings.Default("CDConnectionString") = String.Format("Data Source=127.0.0.1,{0};Initial Catalog=CD;User ID=sa;Password=x;Connect Timeout=5", port)
        Dim f As New frmMain
        f.Show()
        Application.DoEvents()
        Global.ZenveNo.My.MyProject.Forms.frmMain.InitStart()
    End Sub

    Private Sub StopServer(ByVal sender As Object, ByVal e As EventArgs)
        Try
            If Not _server.HasExited Then _server.Kill()
        Catch ex As Exception
        End Try
    End Sub

    ' Runs a query on the program's database and returns the first column of the first row.
    Friend Function Scalar(ByVal sql As String) As Object
        Using conn As New SqlClient.SqlConnection(gConnectString)
            conn.Open()
            Using cmd As New SqlClient.SqlCommand(sql, conn)
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function
End Module
