Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Runtime.InteropServices
Imports ZenveNo
Imports Xunit

' Starts the program as far as the tests need it, once per run: the database stand-in on a free
' port with a new database file, the program's connection string pointed at it, then, on one UI
' thread that every form test uses, frmMain's Load (language, log source, the licence check that
' ends it without a dongle) and InitStart.
Friend Module TestProgram
    Private _server As Process
    Private _ui As Control
    Friend Repo As String
    Friend DatabaseFile As String
    Friend Port As Integer

    ' Message boxes shown while a test runs: their text, in order. Each is answered with the
    ' first of Answers, or with its first button when Answers is empty.
    Friend ReadOnly Shown As New List(Of String)
    Friend ReadOnly Answers As New Queue(Of DialogResult)
    ' A file dialog to answer: the dialog, the file name and the filter index to choose.
    Friend FileDialogToAnswer As FileDialog
    Friend FileToChoose As String
    Friend FilterToChoose As Integer

    Friend Sub Start()
        If _server IsNot Nothing Then Return
        Repo = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", ".."))
        Port = FreePort()
        DatabaseFile = IO.Path.Combine(IO.Path.GetTempPath(), "zenveno-" & Guid.NewGuid().ToString("N") & ".db")

        Dim dll As String = IO.Path.Combine(Repo, "stubs", "SqlServer", "bin", "Debug", "net10.0", "SqlServer.dll")
        Dim schema As String = IO.Path.Combine(Repo, "src", "Database", "CD.sql")
        Dim psi As New ProcessStartInfo("dotnet", String.Format("""{0}"" {1} ""{2}"" ""{3}""", dll, Port, DatabaseFile, schema))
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
        Dim connection As String = String.Format("Data Source=127.0.0.1,{0};Initial Catalog=CD;User ID=sa;Password=x;Connect Timeout=5", Port)
        Global.ZenveNo.My.MySettings.Default("CDConnectionString") = connection
        ' The settings screens call My.Settings.Reload, which goes back to the file's value.
        AddHandler Global.ZenveNo.My.MySettings.Default.SettingsLoaded, Sub() Global.ZenveNo.My.MySettings.Default("CDConnectionString") = connection

        Dim created As New Threading.ManualResetEvent(False)
        ' The program runs with LANG=zh_TW.UTF-8 (its "CHT" mode); the UI thread takes that culture.
        Globalization.CultureInfo.DefaultThreadCurrentCulture = New Globalization.CultureInfo("zh-TW")
        Dim t As New Threading.Thread(Sub()
                                          _ui = New Control
                                          Dim handle As IntPtr = _ui.Handle
                                          Dim answerer As New Timer With {.Interval = 100}
                                          AddHandler answerer.Tick, AddressOf AnswerDialogs
                                          answerer.Start()
                                          created.Set()
                                          Application.Run()
                                      End Sub)
        t.IsBackground = True
        t.SetApartmentState(Threading.ApartmentState.STA)
        t.Start()
        created.WaitOne()
        OnUi(Sub()
                 Dim f As New frmMain
                 f.Show()
                 Application.DoEvents()
                 Global.ZenveNo.My.MyProject.Forms.frmMain.InitStart()
             End Sub)
    End Sub

    Friend Function FreePort() As Integer
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        FreePort = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
    End Function

    ' Runs the action on the UI thread, where the program's forms live, and passes on its failure.
    Friend Sub OnUi(ByVal action As Action)
        Dim err As Exception = Nothing
        _ui.Invoke(New MethodInvoker(Sub()
                                         Try
                                             action()
                                         Catch ex As Exception
                                             err = ex
                                         End Try
                                     End Sub))
        If err IsNot Nothing Then Throw New Exception(err.Message, err)
    End Sub

    ' The main window as the program has it (its default instance), for its menu items.
    Friend ReadOnly Property Main As frmMain
        Get
            Return Global.ZenveNo.My.MyProject.Forms.frmMain
        End Get
    End Property

    ' Opens a form from its item on frmMain's menu, as the program does. The main window itself
    ' is closed by the licence check, so a new instance of the child is then shown on its own.
    Friend Function OpenFromMenu(Of T As Form)(ByVal item As ToolStripMenuItem, ByVal form As Func(Of T)) As T
        item.PerformClick()
        Return ShowAlone(form)
    End Function

    ' Takes the MDI child the program just opened in frmMain, checks it went there, and shows a
    ' new instance of it on its own (under Mono a child of a hidden main window never loads),
    ' prepared as frmMain.ShowChild prepares it.
    Friend Function ShowAlone(Of T As Form)(ByVal form As Func(Of T)) As T
        Dim f As T = form()
        Assert.Same(Main, f.MdiParent)
        f.Dispose()
        f = form()
        FitBindings(f)
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ' Clicks a button as a user does: its tab page shown first (a hidden button takes no click).
    Friend Sub Press(ByVal b As Button)
        Dim page As Control = b.Parent
        While Not TypeOf page Is TabPage
            page = page.Parent
        End While
        CType(page.Parent, TabControl).SelectedTab = CType(page, TabPage)
        Application.DoEvents()
        b.PerformClick()
    End Sub

    ' Types a value into a box as a user does: focus in, text, focus out.
    Friend Sub Type(ByVal box As Control, ByVal value As Object)
        box.Focus()
        If TypeOf box Is CheckBox Then
            CType(box, CheckBox).Checked = CBool(value)
        ElseIf TypeOf box Is DateTimePicker Then
            CType(box, DateTimePicker).Value = CDate(value)
        Else
            box.Text = CStr(value)
        End If
        box.FindForm().SelectNextControl(box, True, True, True, True)
        Application.DoEvents()
    End Sub

    ' Lets the UI thread run its timers and events for a while.
    Friend Sub Wait(ByVal ms As Integer)
        Dim until As Date = Now.AddMilliseconds(ms)
        Do While Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    ' Edits a row of a grid's binding source as the grid's cells do: the row being added when
    ' there is one, else the current row.
    Friend Sub SetCurrent(ByVal source As BindingSource, ByVal ParamArray columnsAndValues() As Object)
        Dim row As DataRowView = source.List.Cast(Of DataRowView).FirstOrDefault(Function(r) r.IsNew)
        If row Is Nothing Then row = CType(source.Current, DataRowView)
        For i As Integer = 0 To columnsAndValues.Length - 1 Step 2
            row(CStr(columnsAndValues(i))) = columnsAndValues(i + 1)
        Next
    End Sub

    Private Sub AnswerDialogs(ByVal sender As Object, ByVal e As EventArgs)
        Try
            AnswerDialogsNow()
        Catch ex As Exception
            Shown.Add("! " & ex.ToString())
        End Try
    End Sub

    Private Sub AnswerDialogsNow()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                Dim buttons() As Button = CType(f.GetType().GetField("buttons", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), Button())
                Shown.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                ' Mono's Yes/No buttons don't carry their own DialogResult: match the caption first.
                Dim wanted As DialogResult = If(Answers.Count > 0, Answers.Dequeue(), buttons(0).DialogResult)
                Dim button As Button = buttons.FirstOrDefault(Function(b) b IsNot Nothing AndAlso b.Text.Replace("&", "") = wanted.ToString())
                If button Is Nothing Then button = buttons.First(Function(b) b IsNot Nothing AndAlso b.DialogResult = wanted)
                button.PerformClick()
            End If
        Next
        If FileDialogToAnswer IsNot Nothing Then
            Dim fd As FileDialog = FileDialogToAnswer
            Dim name As ComboBox = CType(GetType(FileDialog).GetField("fileNameComboBox", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(fd), ComboBox)
            If name IsNot Nothing AndAlso name.FindForm() IsNot Nothing AndAlso name.FindForm().Visible Then
                FileDialogToAnswer = Nothing
                CType(GetType(FileDialog).GetField("fileTypeComboBox", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(fd), ComboBox).SelectedIndex = FilterToChoose - 1
                name.Text = FileToChoose
                CType(GetType(FileDialog).GetField("openSaveButton", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(fd), Button).PerformClick()
            End If
        End If
    End Sub

    ' At the end of the run: the database stand-in is stopped, and the UI thread leaves its
    ' message loop (Mono cannot unload the test domain while it waits there for X events).
    Private Sub StopServer(ByVal sender As Object, ByVal e As EventArgs)
        Try
            If Not _server.HasExited Then _server.Kill()
        Catch ex As Exception
        End Try
        Try
            _ui.BeginInvoke(New MethodInvoker(AddressOf Application.ExitThread))
        Catch ex As Exception
        End Try
    End Sub

    ' Saves appSettings keys as the settings screens do (Remove, Add, Save, RefreshSection); a
    ' Nothing value removes the key.
    Friend Sub SaveSettings(ByVal ParamArray keysAndValues() As String)
        Dim config As System.Configuration.Configuration = System.Configuration.ConfigurationManager.OpenExeConfiguration(System.Configuration.ConfigurationUserLevel.None)
        For i As Integer = 0 To keysAndValues.Length - 1 Step 2
            config.AppSettings.Settings.Remove(keysAndValues(i))
            If keysAndValues(i + 1) IsNot Nothing Then config.AppSettings.Settings.Add(keysAndValues(i), keysAndValues(i + 1))
        Next
        config.Save(System.Configuration.ConfigurationSaveMode.Modified)
        System.Configuration.ConfigurationManager.RefreshSection("appSettings")
    End Sub

    ' Accepts one connection on a local port and collects what it receives until it closes or
    ' goes quiet for a second.
    Friend Class Listener
        Private ReadOnly _listener As New TcpListener(IPAddress.Loopback, 0)
        Private ReadOnly _received As New IO.MemoryStream
        Private ReadOnly _done As New Threading.ManualResetEvent(False)

        Public Sub New()
            _listener.Start()
            Dim t As New Threading.Thread(Sub()
                                              Using client As TcpClient = _listener.AcceptTcpClient()
                                                  client.ReceiveTimeout = 1000
                                                  Dim buffer(4095) As Byte
                                                  Try
                                                      Do
                                                          Dim n As Integer = client.GetStream().Read(buffer, 0, buffer.Length)
                                                          If n = 0 Then Exit Do
                                                          SyncLock _received
                                                              _received.Write(buffer, 0, n)
                                                          End SyncLock
                                                      Loop
                                                  Catch ex As IO.IOException
                                                  End Try
                                              End Using
                                              _listener.Stop()
                                              _done.Set()
                                          End Sub)
            t.IsBackground = True
            t.Start()
        End Sub

        Public ReadOnly Property Port As Integer
            Get
                Return CType(_listener.LocalEndpoint, IPEndPoint).Port
            End Get
        End Property

        ' What arrived, once the connection ended.
        Public Function Received() As Byte()
            _done.WaitOne(10000)
            SyncLock _received
                Return _received.ToArray()
            End SyncLock
        End Function
    End Class

    ' Runs frmMain's queue timer for a while, as it runs after a start.
    Friend Sub RunQueueTimer(ByVal ms As Integer)
        OnUi(Sub()
                 Main.Timer1.Start()
                 Wait(ms)
                 Main.Timer1.Stop()
             End Sub)
    End Sub

    ' The JSON body of the HTTP POST a listener received.
    Friend Function PostedJson(ByVal service As Listener) As Dictionary(Of String, Object)
        Dim request As String = Text.Encoding.UTF8.GetString(service.Received())
        Assert.StartsWith("POST / ", request)
        Return New Web.Script.Serialization.JavaScriptSerializer().Deserialize(Of Dictionary(Of String, Object))(request.Substring(request.IndexOf(vbCrLf & vbCrLf) + 4))
    End Function

    ' Runs a statement on the program's database, values as @p0, @p1, ...
    Friend Sub Execute(ByVal sql As String, ByVal ParamArray values() As Object)
        Using conn As New SqlClient.SqlConnection(gConnectString)
            conn.Open()
            Using cmd As New SqlClient.SqlCommand(sql, conn)
                For i As Integer = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                cmd.ExecuteNonQuery()
            End Using
        End Using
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

' A pseudo-terminal pair stands for a serial device: the test holds the master, the program opens
' the slave as its port. Mono's SerialPort can't set a pseudo-terminal's modem lines on Open, so
' for the run that call only checks that the port is a terminal.
Friend Module PseudoTerminal
    <DllImport("__Internal")>
    Private Sub mono_dllmap_insert(ByVal assembly As IntPtr, ByVal dll As String, ByVal func As String, ByVal tdll As String, ByVal tfunc As String)
    End Sub
    <DllImport("libc")>
    Private Function posix_openpt(ByVal flags As Integer) As Integer
    End Function
    <DllImport("libc")>
    Private Function grantpt(ByVal fd As Integer) As Integer
    End Function
    <DllImport("libc")>
    Private Function unlockpt(ByVal fd As Integer) As Integer
    End Function
    <DllImport("libc")>
    Private Function ptsname(ByVal fd As Integer) As IntPtr
    End Function
    <DllImport("libc")>
    Friend Function write(ByVal fd As Integer, ByVal buffer() As Byte, ByVal count As IntPtr) As IntPtr
    End Function
    <DllImport("libc")>
    Friend Function read(ByVal fd As Integer, ByVal buffer() As Byte, ByVal count As IntPtr) As IntPtr
    End Function
    <DllImport("libc")>
    Friend Function close(ByVal fd As Integer) As Integer
    End Function
    <DllImport("libc")>
    Friend Function symlink(ByVal target As String, ByVal link As String) As Integer
    End Function

    ' Opens a pair (the master not blocking on reads) and returns the master; slave is its path.
    Friend Function Open(ByRef slave As String) As Integer
        mono_dllmap_insert(IntPtr.Zero, "MonoPosixHelper", "set_signal", "libc.so.6", "isatty")
        mono_dllmap_insert(IntPtr.Zero, "MonoPosixHelper", Nothing, "libMonoPosixHelper.so", Nothing)
        Open = posix_openpt(&H902)
        grantpt(Open)
        unlockpt(Open)
        slave = Marshal.PtrToStringAnsi(ptsname(Open))
    End Function
End Module
