Imports System.Configuration
Imports System.Drawing
Imports System.Reflection
Imports ZenveNo

' The camera windows, each opened from frmMain's menu with the cameras set in the settings file
' as the settings screen saves them, then read by frmMain.InitStart.
Public Class CameraTests
    Implements IDisposable

    ' The program writes beside its exe (Application.StartupPath), which in a test run is the test
    ' host's folder: the files a test makes there are removed after it.
    Private ReadOnly _written As New List(Of String)

    Public Sub New()
        TestProgram.Start()
        Shown.Clear()
        Answers.Clear()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each path As String In _written
            If IO.File.Exists(path) Then IO.File.Delete(path)
        Next
    End Sub

    ' Saves appSettings (key, value, key, value...) as the settings screens do, then InitStart.
    Private Sub SaveSettings(ByVal ParamArray pairs() As String)
        Dim config As Configuration = ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None)
        For i As Integer = 0 To pairs.Length - 1 Step 2
            config.AppSettings.Settings.Remove(pairs(i))
            config.AppSettings.Settings.Add(pairs(i), pairs(i + 1))
        Next
        config.Save(ConfigurationSaveMode.Modified)
        OnUi(Sub() Main.InitStart())
    End Sub

    ' Cameras 1 (entry) and 4 (exit) set, the others off.
    Private Sub SaveCameras(ByVal hik As Boolean, ByVal url1 As String, ByVal url4 As String)
        SaveSettings("EnHik_IpCam", hik.ToString, "Hik_ID", "admin", "Hik_PW", "12345", "ParkName", "測試停車場",
                     "EnPhotoIPCam1", "True", "IPCamURL1", url1, "EnPhotoIPCam4", "True", "IPCamURL4", url4,
                     "EnPhotoIPCam2", "False", "EnPhotoIPCam3", "False", "EnPhotoIPCam5", "False", "EnPhotoIPCam6", "False")
    End Sub

    ' Waits, with the UI thread running, until the file the program names exists and its
    ' writer (a camera thread) has closed it.
    Private Function WaitForFile(ByVal path As String) As Boolean
        For i As Integer = 1 To 100
            If IO.File.Exists(path) Then
                Try
                    Using New IO.FileStream(path, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.Read)
                    End Using
                    Return True
                Catch ex As IO.IOException
                End Try
            End If
            Threading.Thread.Sleep(100)
        Next
        Return False
    End Function

    ' The path the program writes a photo to (its own spelling, backslashes and all).
    Private Function PhotoIn(ByVal name As String) As String
        PhotoIn = Application.StartupPath & "\PhotoIn\" & name
        _written.Add(PhotoIn)
    End Function

    Private Function LoadImage(ByVal path As String) As Bitmap
        Using fs As New IO.FileStream(path, IO.FileMode.Open, IO.FileAccess.Read)
            Return New Bitmap(fs)
        End Using
    End Function

    ' EC1, stream mode: the six image boxes show; the set cameras deliver frames (zoomed to 0.3
    ' by the watchdog's start); a snapshot request lands in PhotoIn under the entry name, for an
    ' exit camera under the exit name; a camera that is off takes no request.
    <Fact>
    Public Sub EC1_StreamCameras_SnapshotToPhotoIn()
        SaveCameras(False, "rtsp://192.168.1.64/stream1", "rtsp://192.168.1.65/stream1")
        Dim f As frm_EmguCV = Nothing
        Try
            OnUi(Sub() f = OpenFromMenu(Main.EmguCVToolStripMenuItem, Function() Global.ZenveNo.My.MyProject.Forms.frm_EmguCV))
            Assert.Equal("rtsp://192.168.1.64/stream1", f.TextBox_Url.Text)
            Assert.Equal(6, f.Controls.OfType(Of Emgu.CV.UI.ImageBox)().Count(Function(b) b.Visible))
            ' The watchdog starts the streams on its first tick (5 s).
            For i As Integer = 1 To 150
                If f.ImageBox1.Image IsNot Nothing AndAlso f.ImageBox4.Image IsNot Nothing Then Exit For
                Threading.Thread.Sleep(100)
            Next
            Threading.Thread.Sleep(500)
            OnUi(Sub()
                     Assert.Equal(New Size(192, 144), CType(f.ImageBox1, PictureBox).Image.Size)
                     Assert.Null(f.ImageBox2.Image)
                 End Sub)

            Dim entry As String = "EC1_" & Guid.NewGuid().ToString("N") & ".jpg"
            gInRecordTimeFileName = entry
            OnUi(Sub() f.Get_Real_Image(1, "ABC-1234"))
            Assert.True(WaitForFile(PhotoIn(entry)))
            Assert.False(gCapNow)
            Using photo As Bitmap = LoadImage(PhotoIn(entry))
                Assert.Equal(New Size(640, 480), photo.Size)
            End Using

            Dim exitName As String = "EC1_" & Guid.NewGuid().ToString("N") & ".jpg"
            gOutRecordTimeFileName = exitName
            OnUi(Sub()
                     f.Get_Real_Image(4, "ABC-1234")
                     f.Get_Real_Image(2, "ABC-1234")
                 End Sub)
            Assert.False(gCapNow_2)
            Assert.True(WaitForFile(PhotoIn(exitName)))
            Assert.True(IO.File.Exists(PhotoIn(entry)))

            ' The test shot is saved from the next frame; Timer1 then ticks once (1 s) and stops.
            _written.Add(Application.StartupPath & "\TestIPCam_Image.jpg")
            OnUi(Sub() f.Button1.PerformClick())
            Assert.True(WaitForFile(Application.StartupPath & "\TestIPCam_Image.jpg"))
            Threading.Thread.Sleep(2500)
            OnUi(Sub() Assert.False(f.Timer1.Enabled))
            Assert.Empty(Shown)
        Finally
            ' The window leaves its streams running when it closes (it has no FormClosing).
            OnUi(Sub()
                     For Each name As String In {"_capture", "_capture_4"}
                         Dim c As Emgu.CV.Capture = CType(GetType(frm_EmguCV).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), Emgu.CV.Capture)
                         If c IsNot Nothing Then c.Stop()
                     Next
                     f.Close()
                 End Sub)
        End Try
    End Sub

    ' EC1, SDK mode: each set camera is logged in on port 8000 and its live view drawn into its
    ' image box; Timer_HIK serves a snapshot request with the caption band (white text on black at
    ' the bottom) into PhotoIn, entries under the entry name and exits under the exit name.
    <Fact>
    Public Sub EC1_SdkCameras_SnapshotWithCaption()
        SaveCameras(True, "192.168.1.64", "192.168.1.65")
        _written.Add(Application.StartupPath & "\TempImg1.jpg")
        _written.Add(Application.StartupPath & "\TempImg4.jpg")
        Dim f As frm_EmguCV = Nothing
        OnUi(Sub() f = OpenFromMenu(Main.EmguCVToolStripMenuItem, Function() Global.ZenveNo.My.MyProject.Forms.frm_EmguCV))
        Try
            Assert.True(m_lUserID(0) >= 0 AndAlso m_lUserID(3) >= 0)
            Assert.Equal(-1, m_lUserID(1))
            Assert.True(m_lRealHandle(0) >= 0 AndAlso m_lRealHandle(3) >= 0)
            Assert.Equal("192.168.1.64", gHik_IP(0))
            Assert.Equal("8000", gHik_Port(0))
            OnUi(Sub() Assert.Equal(f.ImageBox4.Handle, lpPreviewInfo(3).hPlayWnd))

            Dim entry As String = "EC1_in_" & Guid.NewGuid().ToString("N") & ".jpg"
            Dim exitName As String = "EC1_out_" & Guid.NewGuid().ToString("N") & ".jpg"
            gInRecordTimeFileName = entry
            gOutRecordTimeFileName = exitName
            OnUi(Sub()
                     f.Get_Real_Image(1, "ABC-1234")
                     f.Get_Real_Image(4, "ABC-1234")
                 End Sub)
            Assert.True(WaitForFile(PhotoIn(entry)))
            Assert.True(WaitForFile(PhotoIn(exitName)))
            Using photo As Bitmap = LoadImage(PhotoIn(entry))
                Assert.Equal(New Size(704, 576), photo.Size)
                Dim bright As Func(Of Integer, Integer, Integer) = Function(top, bottom) (From y In Enumerable.Range(top, bottom - top) From x In Enumerable.Range(0, photo.Width) Where photo.GetPixel(x, y).GetBrightness() > 0.7).Count()
                Assert.True(bright(576 - 65, 576 - 10) > 100, "no caption text in the band")
                Assert.Equal(0, bright(0, 576 - 75))
            End Using
            OnUi(Sub()
                     Assert.NotNull(f.PictureBox1.Image)
                     Assert.NotNull(f.PictureBox2.Image)
                 End Sub)
            Assert.Empty(Shown)
        Finally
            OnUi(Sub() f.Close())
        End Try
    End Sub

    ' W1: the driver list (avicap32) fails at load, which shows its message, and the photo test
    ' draws nothing; the font chosen in the font dialog is saved to the settings file and InitStart
    ' reads it back into the camera font globals and dFont; closing asks first, and No keeps the
    ' window.
    <Fact>
    Public Sub W1_WebCam_FontSaved()
        SaveSettings("CamFontName", "DejaVu Sans", "CamFontsize", "20", "CamFontStyle", "0", "CamFontColor", "-65536")
        Dim f As frmWebCam = Nothing
        OnUi(Sub()
                 f = OpenFromMenu(Main.WebCamToolStripMenuItem, Function() Global.ZenveNo.My.MyProject.Forms.frmWebCam)
                 Assert.Equal(0, WebCamList.Count)
                 Assert.Equal(20.0F, dFont.Size)
                 f.ToolStripButton2.PerformClick()
                 Assert.Null(f.PictureBox2.Image)

                 ' Mono's FontDialog is a form: choose 28 Bold in it and press OK.
                 Dim answer As New Timer With {.Interval = 100}
                 AddHandler answer.Tick, Sub()
                                             Dim dialog As Form = CType(GetType(CommonDialog).GetField("form", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f.FontDialog1), Form)
                                             If dialog Is Nothing OrElse Not dialog.Visible Then Return
                                             answer.Stop()
                                             Dim field = Function(name As String) GetType(FontDialog).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f.FontDialog1)
                                             Dim sizes As ListBox = CType(field("fontsizeListBox"), ListBox)
                                             sizes.SelectedIndex = sizes.FindStringExact("28")
                                             Dim styles As ListBox = CType(field("fontstyleListBox"), ListBox)
                                             styles.SelectedIndex = styles.FindStringExact("Bold")
                                             CType(field("okButton"), Button).PerformClick()
                                         End Sub
                 answer.Start()
                 f.ToolStripButton3.PerformClick()
                 answer.Dispose()
                 Main.InitStart()
             End Sub)
        Assert.Contains("avicap32", Shown(0))
        Assert.Equal({"儲存成功!!"}, Shown.Skip(1))
        Dim saved As KeyValueConfigurationCollection = ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None).AppSettings.Settings
        Assert.Equal("DejaVu Sans", saved("CamFontName").Value)
        Assert.Equal("28", saved("CamFontsize").Value)
        Assert.Equal("1", saved("CamFontStyle").Value)
        Assert.Equal(28.0F, gCamFontsize)
        Assert.Equal("1", gCamFontStyle)
        Assert.True(dFont.Bold)
        Assert.Equal(28.0F, dFont.Size)

        ' The closing question, answered No, then Yes. Under Mono a message box shown while the
        ' window handles its close message never returns, so the handler is called as Close calls
        ' it; and the No button of a Yes/No box carries DialogResult.Cancel there.
        Threading.Thread.Sleep(500)
        OnUi(Sub()
                 Dim closing As MethodInfo = GetType(frmWebCam).GetMethod("frmWebCam_FormClosing", BindingFlags.NonPublic Or BindingFlags.Instance)
                 Dim e As New FormClosingEventArgs(CloseReason.UserClosing, False)
                 Answers.Enqueue(DialogResult.Cancel)
                 closing.Invoke(f, {f, e})
                 Assert.True(e.Cancel)
                 e = New FormClosingEventArgs(CloseReason.UserClosing, False)
                 closing.Invoke(f, {f, e})
                 Assert.False(e.Cancel)
                 f.Dispose()
             End Sub)
        Assert.Equal(4, Shown.Count)
        Assert.StartsWith("如果關閉此視窗", Shown(3))
    End Sub

    <Fact>
    Public Sub IP1_IPCam_TestEntryPhoto()
        SaveSettings("EnPhotoIPCam1", "True", "IPCamURL1", "http://192.168.1.70/snapshot.html", "IPCamFrameRate1", "200", "EnPhotoIPCam2", "False")
        Dim f As frmIPCam = Nothing
        OnUi(Sub()
                 f = OpenFromMenu(Main.IPCamToolStripMenuItem, Function() Global.ZenveNo.My.MyProject.Forms.frmIPCam)
                 Assert.Equal(200, f.Timer1.Interval)
                 gInRecordTimeFileName = ""
                 f.入口2ToolStripMenuItem.PerformClick()
                 Assert.Equal("", gInRecordTimeFileName)
                 f.入口1ToolStripMenuItem.PerformClick()
                 Assert.Matches("^DVR1_\d{8}_\d{6}\.jpg$", gInRecordTimeFileName)
                 Assert.True(f.Timer2.Enabled)
                 Assert.Null(f.PictureBox1.Image)
             End Sub)
        Assert.False(IO.File.Exists(PhotoIn(gInRecordTimeFileName)))
        Threading.Thread.Sleep(1500)
        Dim name As String = "IP1_" & Guid.NewGuid().ToString("N") & ".jpg"
        OnUi(Sub()
                 Assert.False(f.Timer2.Enabled)
                 f.PictureBox1.Image = New Bitmap(352, 240)
                 Assert.Equal(name, f.CreateCarInPhoto(name))
                 Assert.Equal("", f.CreateCarInPhoto("IP1_locked.jpg"))
                 f.Close()
             End Sub)
        Assert.True(IO.File.Exists(PhotoIn(name)))
        Assert.False(IO.File.Exists(PhotoIn("IP1_locked.jpg")))
        Assert.Empty(Shown)
    End Sub
End Class
