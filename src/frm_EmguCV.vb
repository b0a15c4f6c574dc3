' Shows up to six IP camera feeds and saves snapshots, in one of two modes that gEnHik_IpCam
' selects at load. In the Emgu mode, each enabled camera gets a thread that builds a Capture wired
' to its ProcessFrame handler. That handler displays frames, stamps the frame time and saves a
' frame when a capture flag is raised, and a per-camera timer starts the capture and rebuilds it
' after 30 seconds without a frame. In the other mode, NET_DVR calls log in and play each camera
' into its ImageBox, and Timer_HIK_Tick turns the same flags into Draw1 captioned JPEG captures.
Imports System.IO
Imports Emgu.CV
Imports Emgu.CV.Cuda
Imports Emgu.CV.Structure
Imports ZenveNo.PreviewDemo.CHCNetSDK
''' <summary>
''' Per-camera state comes in six parallel sets: the unsuffixed members belong to camera 1 and the
''' _2 to _6 members to cameras 2 to 6. Global per-camera arrays are indexed by camera number minus
''' one, so camera 4 reads gIPCamURL(3) and m_lUserID(3).
''' </summary>
Public Class frm_EmguCV
#Region "AMC 來源"
    ''' <summary>
    ''' Each Capture is created on that camera's EmguThread and raises ImageGrabbed on the capture's
    ''' own thread, not the UI thread; each ProcessFrame hands itself on to the UI thread.
    ''' </summary>
    Private _capture As Capture = Nothing
    ''' <summary>
    ''' Only captureButton_Click flips this flag. Timer2_Tick reads it, and while it is False each
    ''' tick calls Start on _capture and turns on zooming.
    ''' </summary>
    Private _captureInProgress As Boolean
    Private _capture_2 As Capture = Nothing
    ''' <summary>
    ''' Timer2_2_Tick reads this flag, and while it is False every tick calls Start on _capture_2.
    ''' The same pattern holds for cameras 3 to 6.
    ''' </summary>
    Private _captureInProgress_2 As Boolean
    Private _capture_3 As Capture = Nothing
    Private _captureInProgress_3 As Boolean
    Private _capture_4 As Capture = Nothing
    Private _captureInProgress_4 As Boolean
    Private _capture_5 As Capture = Nothing
    Private _captureInProgress_5 As Boolean
    Private _capture_6 As Capture = Nothing
    Private _captureInProgress_6 As Boolean
    ''' <summary>
    ''' One Mat is reused for every frame of camera 1. Retrieve overwrites it and ImageBox1 displays
    ''' the same object, so a later Save writes whatever was retrieved last.
    ''' </summary>
    Private frame As Emgu.CV.Mat = New Mat()
    Private frame_2 As Emgu.CV.Mat = New Mat()
    Private frame_3 As Emgu.CV.Mat = New Mat()
    Private frame_4 As Emgu.CV.Mat = New Mat()
    Private frame_5 As Emgu.CV.Mat = New Mat()
    Private frame_6 As Emgu.CV.Mat = New Mat()


    ''' <summary>
    ''' These are one-shot test flags set by the test buttons in the Emgu mode. The matching
    ''' ProcessFrame clears the flag on the next frame and writes TestIPCam_Image*.jpg.
    ''' </summary>
    Dim gCapNow_Test As Boolean = False
    Dim gCapNow_Test_2 As Boolean = False
    Dim gCapNow_Test_3 As Boolean = False
    Dim gCapNow_Test_4 As Boolean = False
    Dim gCapNow_Test_5 As Boolean = False
    Dim gCapNow_Test_6 As Boolean = False


    ''' <summary>
    ''' Timer2 sets this when it starts the capture. From then on, every frame of camera 1 resets
    ''' ImageBox1 to zoom 0.3, which undoes any manual zoom.
    ''' </summary>
    Dim gNeedScale As Boolean = False
    Dim gNeedScale_2 As Boolean = False
    Dim gNeedScale_3 As Boolean = False
    Dim gNeedScale_4 As Boolean = False
    Dim gNeedScale_5 As Boolean = False
    Dim gNeedScale_6 As Boolean = False

    ''' <summary>
    ''' Holds the time the last frame arrived from each camera. Load seeds these fields,
    ''' ProcessFrame updates them, and the Timer2 ticks rebuild the connection once 30 seconds pass
    ''' with no update.
    ''' </summary>
    Dim GetFrameTime As DateTime
    Dim GetFrameTime_2 As DateTime
    Dim GetFrameTime_3 As DateTime
    Dim GetFrameTime_4 As DateTime
    Dim GetFrameTime_5 As DateTime
    Dim GetFrameTime_6 As DateTime

    ''' <summary>
    ''' Each of these threads only runs its StartConn_IPCam routine. The matching Timer2 tick
    ''' replaces the thread when it reconnects.
    ''' </summary>
    Dim EmguThread As System.Threading.Thread
    Dim EmguThread_2 As System.Threading.Thread
    Dim EmguThread_3 As System.Threading.Thread
    Dim EmguThread_4 As System.Threading.Thread
    Dim EmguThread_5 As System.Threading.Thread
    Dim EmguThread_6 As System.Threading.Thread

    ''' <summary>
    ''' Set to False just before a connection thread starts, and set to True by StartConn once the
    ''' Capture exists and its handler is attached.
    ''' </summary>
    Dim gIsConn_IPCam As Boolean
    Dim gIsConn_IPCam_2 As Boolean
    Dim gIsConn_IPCam_3 As Boolean
    Dim gIsConn_IPCam_4 As Boolean
    Dim gIsConn_IPCam_5 As Boolean
    Dim gIsConn_IPCam_6 As Boolean

    ''' <summary>
    ''' Toggles camera 1 between Start and Pause and relabels the button to match. If no Capture has
    ''' been built yet, the click does nothing.
    ''' </summary>
    Private Sub captureButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles captureButton.Click
        If Not _capture Is Nothing Then

            If (_captureInProgress) Then 'stop the capture
                captureButton.Text = "Start Capture"
                _capture.Pause()
            Else 'start the capture
                captureButton.Text = "Stop"
                _capture.Start()
            End If

            ' The flag is flipped after the call, so it records the state the button just
            ' requested.
            _captureInProgress = Not _captureInProgress
        Else

        End If
    End Sub

    ''' <summary>
    ''' After Retrieve, this method shows the frame, records the time and zooms if needed. It then
    ''' performs at most one save per frame. An exception from Retrieve skips the GetFrameTime
    ''' update, so Timer2 will rebuild the connection 30 seconds later.
    ''' </summary>
    Private Sub ProcessFrame(ByVal sender As Object, ByVal arg As EventArgs)
        Try
            If InvokeRequired Then Invoke(New EventHandler(AddressOf ProcessFrame), sender, arg) : Exit Sub
            ' Channel 0 is written into the shared frame Mat. This is the image that both the
            ' display and any save below use.
            _capture.Retrieve(frame, 0)
            ImageBox1.Image = frame
            ' This timestamp is the only thing the Timer2 watchdog checks, so the camera counts as
            ' alive only while frames reach this line.
            GetFrameTime = Now()
            Try
                If gNeedScale Then
                    ' The zoom has its own Try so that a zoom failure cannot stop the save checks
                    ' below.
                    ImageBox1.SetZoomScale(0.3, New Point(400, 400))
                End If
            Catch ex As Exception
            End Try

            Try
                ' The flag is cleared before saving. If Save throws, the photo is lost rather than
                ' retried. A pending live capture takes priority over a test capture, which waits
                ' for a later frame.
                If gCapNow = True Then
                    gCapNow = False
                    ' The file written below comes from frame, the picture just retrieved and
                    ' shown, not from newImg.
                    Dim newImg = _capture.QueryFrame.ToImage(Of Bgr, Byte)()
                    ' Saves under PhotoIn with the current gInRecordTimeFileName (an exit camera
                    ' with gOutRecordTimeFileName). The caller must set that name before raising
                    ' the flag.
                    frame.Save(Application.StartupPath + "\PhotoIn\" + gInRecordTimeFileName)
                ElseIf gCapNow_Test Then
                    gCapNow_Test = False
                    Try
                        ' The previous test image is deleted first, so Timer1 never opens a stale
                        ' picture. Because Timer1 is enabled only after Save succeeds, a failed
                        ' save opens nothing.
                        If System.IO.File.Exists(Application.StartupPath + "\TestIPCam_Image.jpg") Then
                            System.IO.File.Delete(Application.StartupPath + "\TestIPCam_Image.jpg")
                        End If
                        Dim newImg = _capture.QueryFrame.ToImage(Of Bgr, Byte)()
                        frame.Save(Application.StartupPath + "\TestIPCam_Image.jpg")
                        ' The saved file is opened on Timer1's next tick, not here.
                        Timer1.Enabled = True
                    Catch ex As Exception
                    End Try
                End If
            Catch ex As Exception
            End Try
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same steps as ProcessFrame for camera 2, using _capture_2, frame_2, ImageBox2,
    ''' GetFrameTime_2, gNeedScale_2 and Timer1_2.
    ''' </summary>
    Private Sub ProcessFrame_2(ByVal sender As Object, ByVal arg As EventArgs)
        Try
            If InvokeRequired Then Invoke(New EventHandler(AddressOf ProcessFrame_2), sender, arg) : Exit Sub
            _capture_2.Retrieve(frame_2, 0)
            ImageBox2.Image = frame_2
            GetFrameTime_2 = Now()
            Try
                If gNeedScale_2 Then
                    ImageBox2.SetZoomScale(0.3, New Point(400, 400))
                End If
            Catch ex As Exception
            End Try

            Try
                ' gCapNow_2 is raised by Get_Real_Image(2). Cameras 1 to 3 all save under
                ' gInRecordTimeFileName.
                If gCapNow_2 = True Then
                    gCapNow_2 = False
                    Dim newImg = _capture_2.QueryFrame.ToImage(Of Bgr, Byte)()
                    frame_2.Save(Application.StartupPath + "\PhotoIn\" + gInRecordTimeFileName)
                ElseIf gCapNow_Test_2 Then
                    gCapNow_Test_2 = False
                    Try

                        ' The file is deleted before saving so that Timer1_2 opens only this run's
                        ' image.
                        If System.IO.File.Exists(Application.StartupPath + "\TestIPCam_Image_2.jpg") Then
                            System.IO.File.Delete(Application.StartupPath + "\TestIPCam_Image_2.jpg")
                        End If
                        Dim newImg = _capture_2.QueryFrame.ToImage(Of Bgr, Byte)()
                        frame_2.Save(Application.StartupPath + "\TestIPCam_Image_2.jpg")
                        Timer1_2.Enabled = True
                    Catch ex As Exception
                    End Try

                End If
            Catch ex As Exception
            End Try
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same steps as ProcessFrame for camera 3, using the _3 fields, ImageBox3 and
    ''' Timer1_3.
    ''' </summary>
    Private Sub ProcessFrame_3(ByVal sender As Object, ByVal arg As EventArgs)
        Try
            If InvokeRequired Then Invoke(New EventHandler(AddressOf ProcessFrame_3), sender, arg) : Exit Sub
            _capture_3.Retrieve(frame_3, 0)
            ImageBox3.Image = frame_3
            GetFrameTime_3 = Now()
            Try
                If gNeedScale_3 Then
                    ImageBox3.SetZoomScale(0.3, New Point(400, 400))
                End If
            Catch ex As Exception
            End Try

            Try
                If gCapNow_3 = True Then
                    gCapNow_3 = False
                    Dim newImg = _capture_3.QueryFrame.ToImage(Of Bgr, Byte)()
                    frame_3.Save(Application.StartupPath + "\PhotoIn\" + gInRecordTimeFileName)
                ElseIf gCapNow_Test_3 Then
                    gCapNow_Test_3 = False
                    Try
                        If System.IO.File.Exists(Application.StartupPath + "\TestIPCam_Image_3.jpg") Then
                            System.IO.File.Delete(Application.StartupPath + "\TestIPCam_Image_3.jpg")
                        End If
                        Dim newImg = _capture_3.QueryFrame.ToImage(Of Bgr, Byte)()
                        frame_3.Save(Application.StartupPath + "\TestIPCam_Image_3.jpg")
                        Timer1_3.Enabled = True
                    Catch ex As Exception
                    End Try
                End If
            Catch ex As Exception
            End Try
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same steps as ProcessFrame for camera 4, using the _4 fields, ImageBox4 and
    ''' Timer1_4.
    ''' </summary>
    Private Sub ProcessFrame_4(ByVal sender As Object, ByVal arg As EventArgs)
        Try
            If InvokeRequired Then Invoke(New EventHandler(AddressOf ProcessFrame_4), sender, arg) : Exit Sub
            _capture_4.Retrieve(frame_4, 0)
            ImageBox4.Image = frame_4
            GetFrameTime_4 = Now()
            Try
                If gNeedScale_4 Then
                    ImageBox4.SetZoomScale(0.3, New Point(400, 400))
                End If
            Catch ex As Exception
            End Try

            Try
                If gCapNow_4 = True Then
                    gCapNow_4 = False
                    Dim newImg = _capture_4.QueryFrame.ToImage(Of Bgr, Byte)()
                    ' Cameras 4 to 6 take gOutRecordTimeFileName but still save into the PhotoIn
                    ' folder. Only the name variable differs from cameras 1 to 3.
                    frame_4.Save(Application.StartupPath + "\PhotoIn\" + gOutRecordTimeFileName)
                ElseIf gCapNow_Test_4 Then
                    gCapNow_Test_4 = False
                    Try
                        If System.IO.File.Exists(Application.StartupPath + "\TestIPCam_Image_4.jpg") Then
                            System.IO.File.Delete(Application.StartupPath + "\TestIPCam_Image_4.jpg")
                        End If
                        Dim newImg = _capture_4.QueryFrame.ToImage(Of Bgr, Byte)()
                        frame_4.Save(Application.StartupPath + "\TestIPCam_Image_4.jpg")
                        Timer1_4.Enabled = True
                    Catch ex As Exception
                    End Try
                End If
            Catch ex As Exception
            End Try
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same steps as ProcessFrame for camera 5, using the _5 fields, ImageBox5 and
    ''' Timer1_5. It saves under gOutRecordTimeFileName.
    ''' </summary>
    Private Sub ProcessFrame_5(ByVal sender As Object, ByVal arg As EventArgs)
        Try
            If InvokeRequired Then Invoke(New EventHandler(AddressOf ProcessFrame_5), sender, arg) : Exit Sub
            _capture_5.Retrieve(frame_5, 0)
            ImageBox5.Image = frame_5
            GetFrameTime_5 = Now()
            Try
                If gNeedScale_5 Then
                    ImageBox5.SetZoomScale(0.3, New Point(400, 400))
                End If
            Catch ex As Exception
            End Try

            Try
                If gCapNow_5 = True Then
                    gCapNow_5 = False
                    Dim newImg = _capture_5.QueryFrame.ToImage(Of Bgr, Byte)()
                    frame_5.Save(Application.StartupPath + "\PhotoIn\" + gOutRecordTimeFileName)
                ElseIf gCapNow_Test_5 Then
                    gCapNow_Test_5 = False
                    Try
                        If System.IO.File.Exists(Application.StartupPath + "\TestIPCam_Image_5.jpg") Then
                            System.IO.File.Delete(Application.StartupPath + "\TestIPCam_Image_5.jpg")
                        End If
                        Dim newImg = _capture_5.QueryFrame.ToImage(Of Bgr, Byte)()
                        frame_5.Save(Application.StartupPath + "\TestIPCam_Image_5.jpg")
                        Timer1_5.Enabled = True
                    Catch ex As Exception
                    End Try
                End If
            Catch ex As Exception
            End Try
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same steps as ProcessFrame for camera 6, using the _6 fields, ImageBox6 and
    ''' Timer1_6. It saves under gOutRecordTimeFileName.
    ''' </summary>
    Private Sub ProcessFrame_6(ByVal sender As Object, ByVal arg As EventArgs)
        Try
            If InvokeRequired Then Invoke(New EventHandler(AddressOf ProcessFrame_6), sender, arg) : Exit Sub
            _capture_6.Retrieve(frame_6, 0)
            ImageBox6.Image = frame_6
            GetFrameTime_6 = Now()
            Try
                If gNeedScale_6 Then
                    ImageBox6.SetZoomScale(0.3, New Point(400, 400))
                End If
            Catch ex As Exception
            End Try

            Try
                If gCapNow_6 = True Then
                    gCapNow_6 = False
                    Dim newImg = _capture_6.QueryFrame.ToImage(Of Bgr, Byte)()
                    frame_6.Save(Application.StartupPath + "\PhotoIn\" + gOutRecordTimeFileName)
                ElseIf gCapNow_Test_6 Then
                    gCapNow_Test_6 = False
                    Try
                        If System.IO.File.Exists(Application.StartupPath + "\TestIPCam_Image_6.jpg") Then
                            System.IO.File.Delete(Application.StartupPath + "\TestIPCam_Image_6.jpg")
                        End If
                        Dim newImg = _capture_6.QueryFrame.ToImage(Of Bgr, Byte)()
                        frame_6.Save(Application.StartupPath + "\TestIPCam_Image_6.jpg")
                        Timer1_6.Enabled = True
                    Catch ex As Exception
                    End Try
                End If
            Catch ex As Exception
            End Try
        Catch ex As Exception
        End Try
    End Sub


    Private Sub frm_EmguCV_ContextMenuStripChanged(sender As Object, e As EventArgs) Handles Me.ContextMenuStripChanged

    End Sub

    ''' <summary>
    ''' Branches once on gEnHik_IpCam. The Emgu branch starts one connection thread per enabled
    ''' camera. The other branch initialises the NET_DVR SDK, logs each camera in and starts its
    ''' live preview. Outer Try blocks swallow errors, so a failing camera is skipped silently
    ''' unless a message box below reports it.
    ''' </summary>
    Private Sub frm_EmguCV_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            If gEnHik_IpCam = False Then
                Try
                    ' The frame times are seeded so that each watchdog's 30-second window counts
                    ' from load, not from DateTime's minimum value.
                    GetFrameTime = Now()
                    GetFrameTime_2 = Now()
                    GetFrameTime_3 = Now()
                    GetFrameTime_4 = Now()
                    GetFrameTime_5 = Now()
                    GetFrameTime_6 = Now()


                    Try
                        ' VB compares a Nothing string as equal to "", so an unset URL also skips
                        ' the camera. And evaluates both sides, unlike AndAlso. Each camera has
                        ' its own Try, so one failure does not stop the rest.
                        If gEnPhotoIPCam(0) = True And gIPCamURL(0) <> "" Then
                            Timer2.Enabled = True
                            ' The URL goes into the text box before the thread starts because
                            ' StartConn_IPCam reads the address from TextBox_Url.
                            TextBox_Url.Text = gIPCamURL(0)
                            gIsConn_IPCam = False
                            EmguThread = New System.Threading.Thread(AddressOf StartConn_IPCam)
                            EmguThread.Start()
                        End If
                    Catch ex As Exception
                    End Try
                    Try
                        ' Camera 2 uses array index 1. The same offset applies to the four blocks
                        ' below.
                        If gEnPhotoIPCam(1) = True And gIPCamURL(1) <> "" Then
                            Timer2_2.Enabled = True
                            TextBox_Url_2.Text = gIPCamURL(1)
                            gIsConn_IPCam_2 = False
                            EmguThread_2 = New System.Threading.Thread(AddressOf StartConn_IPCam_2)
                            EmguThread_2.Start()
                        End If
                    Catch ex As Exception
                    End Try

                    Try
                        If gEnPhotoIPCam(2) = True And gIPCamURL(2) <> "" Then
                            Timer2_3.Enabled = True
                            TextBox_Url_3.Text = gIPCamURL(2)
                            gIsConn_IPCam_3 = False
                            EmguThread_3 = New System.Threading.Thread(AddressOf StartConn_IPCam_3)
                            EmguThread_3.Start()
                        End If
                    Catch ex As Exception
                    End Try

                    Try
                        If gEnPhotoIPCam(3) = True And gIPCamURL(3) <> "" Then
                            Timer2_4.Enabled = True
                            TextBox_Url_4.Text = gIPCamURL(3)
                            gIsConn_IPCam_4 = False
                            EmguThread_4 = New System.Threading.Thread(AddressOf StartConn_IPCam_4)
                            EmguThread_4.Start()
                        End If
                    Catch ex As Exception
                    End Try
                    Try
                        If gEnPhotoIPCam(4) = True And gIPCamURL(4) <> "" Then
                            Timer2_5.Enabled = True
                            TextBox_Url_5.Text = gIPCamURL(4)
                            gIsConn_IPCam_5 = False
                            EmguThread_5 = New System.Threading.Thread(AddressOf StartConn_IPCam_5)
                            EmguThread_5.Start()
                        End If
                    Catch ex As Exception
                    End Try

                    Try
                        If gEnPhotoIPCam(5) = True And gIPCamURL(5) <> "" Then
                            Timer2_6.Enabled = True
                            TextBox_Url_6.Text = gIPCamURL(5)
                            gIsConn_IPCam_6 = False
                            EmguThread_6 = New System.Threading.Thread(AddressOf StartConn_IPCam_6)
                            EmguThread_6.Start()
                        End If
                    Catch ex As Exception
                    End Try
                Catch ex As Exception
                    MsgBox("frm_EmguCV_Load error = " + ex.Message.ToString())
                End Try
            Else
                ' In this mode frames are drawn by the SDK, not ProcessFrame, but the timestamps
                ' are still seeded.
                GetFrameTime = Now()
                GetFrameTime_2 = Now()
                GetFrameTime_3 = Now()
                GetFrameTime_4 = Now()
                GetFrameTime_5 = Now()
                GetFrameTime_6 = Now()
                ' Timer_HIK services capture requests and Timer_HIK_Re periodically restarts the
                ' previews. Both are enabled before the SDK init, so they run even if init fails.
                Timer_HIK.Enabled = True
                Timer_HIK_Re.Enabled = True
                Try
                    ' A failed init only shows a message. Login and preview are still attempted
                    ' below.
                    If NET_DVR_Init() = False Then
                        MsgBox("HIK SDK 初始化錯誤!!", MsgBoxStyle.Exclamation, "嚴重錯誤")
                    End If
                Catch ex As Exception
                    MsgBox("HIK SDK 初始化錯誤 ~ " + ex.Message.ToString, MsgBoxStyle.Exclamation, "嚴重錯誤")
                End Try

                ' The first pass resets each camera's SDK state and logs in. An m_lUserID that
                ' stays -1, or becomes negative from a failed login, makes the second pass skip
                ' that camera.
                Dim i As Integer = 0
                For i = 0 To 5
                    m_lUserID(i) = -1
                    m_lRealHandle(i) = -1
                    DeviceInfo(i) = New NET_DVR_DEVICEINFO_V30()
                    lpPreviewInfo(i) = New NET_DVR_PREVIEWINFO()
                    RealData(i) = Nothing
                    pUser(i) = New IntPtr()

                    ' Only enabled cameras get an IP. A disabled camera keeps "" and is never
                    ' logged in.
                    If gEnPhotoIPCam(i) = True Then
                        gHik_IP(i) = gIPCamURL(i)
                    Else
                        gHik_IP(i) = ""
                    End If
                    ' The port is a fixed string that Integer.Parse converts at login.
                    gHik_Port(i) = "8000"

                    ' Login also needs the shared gHik_ID and gHik_PW, so empty credentials skip
                    ' every camera.
                    If gHik_IP(i) <> "" And gHik_Port(i) <> "" And gHik_ID <> "" And gHik_PW <> "" Then
                        m_lUserID(i) = NET_DVR_Login_V30(gHik_IP(i), Integer.Parse(gHik_Port(i)), gHik_ID, gHik_PW, DeviceInfo(i))

                        If (m_lUserID(i) < 0) Then
                            MessageBox.Show("海康模式 鏡頭 (" + (i + 1).ToString + ") 連結錯誤, 錯誤代碼 = " + NET_DVR_GetLastError().ToString)
                        End If
                    End If
                Next

                ' The second pass starts a preview for each logged-in camera. Index i maps to
                ' ImageBox(i+1), RealDataCallBack_i and gGet_HIK_Frame_Time(i); for example, i = 3
                ' uses ImageBox4 and RealDataCallBack_3.
                For i = 0 To 5
                    Try
                        If m_lUserID(i) >= 0 Then

                            ' The first pass just reset m_lRealHandle(i) to -1, so at load this
                            ' branch is taken for every logged-in camera.
                            If (m_lRealHandle(i) < 0) Then
                                Select Case i
                                    Case 0
                                        ' The handle of the ImageBox is passed as hPlayWnd, the
                                        ' window the preview is tied to.
                                        lpPreviewInfo(i).hPlayWnd = ImageBox1.Handle
                                        gGet_HIK_Frame_Time(0) = Now()
                                    Case 1
                                        lpPreviewInfo(i).hPlayWnd = ImageBox2.Handle
                                        gGet_HIK_Frame_Time(1) = Now()
                                    Case 2
                                        lpPreviewInfo(i).hPlayWnd = ImageBox3.Handle
                                        gGet_HIK_Frame_Time(2) = Now()
                                    Case 3
                                        lpPreviewInfo(i).hPlayWnd = ImageBox4.Handle
                                        gGet_HIK_Frame_Time(3) = Now()
                                    Case 4
                                        lpPreviewInfo(i).hPlayWnd = ImageBox5.Handle
                                        gGet_HIK_Frame_Time(4) = Now()
                                    Case 5
                                        lpPreviewInfo(i).hPlayWnd = ImageBox6.Handle
                                        gGet_HIK_Frame_Time(5) = Now()
                                End Select

                                ' Channel 1 is requested for every camera.
                                lpPreviewInfo(i).lChannel = Int16.Parse("1")
                                ' The gUseSST flag for this camera selects stream type 1;
                                ' otherwise stream type 0 is used.
                                If gUseSST(i) = False Then
                                    lpPreviewInfo(i).dwStreamType = 0
                                Else
                                    lpPreviewInfo(i).dwStreamType = 1
                                End If
                                lpPreviewInfo(i).dwLinkMode = 0
                                lpPreviewInfo(i).bBlocked = True
                                lpPreviewInfo(i).dwDisplayBufNum = 1
                                lpPreviewInfo(i).byProtoType = 0
                                lpPreviewInfo(i).byPreviewMode = 0


                                ' RealData(i) was set to Nothing in the first pass, so a new
                                ' delegate is always created here at load. Keeping the delegate in
                                ' the field keeps it referenced while native code may call it, so
                                ' the garbage collector cannot free it.
                                If RealData(i) Is Nothing Then
                                    Select Case i
                                        Case 0
                                            RealData(i) = New REALDATACALLBACK(AddressOf RealDataCallBack_0)
                                            m_lRealHandle(i) = NET_DVR_RealPlay_V40(m_lUserID(i), lpPreviewInfo(i), RealData(i), pUser(i))
                                        Case 1
                                            RealData(i) = New REALDATACALLBACK(AddressOf RealDataCallBack_1)
                                            m_lRealHandle(i) = NET_DVR_RealPlay_V40(m_lUserID(i), lpPreviewInfo(i), RealData(i), pUser(i))
                                        Case 2
                                            RealData(i) = New REALDATACALLBACK(AddressOf RealDataCallBack_2)
                                            m_lRealHandle(i) = NET_DVR_RealPlay_V40(m_lUserID(i), lpPreviewInfo(i), RealData(i), pUser(i))
                                        Case 3
                                            RealData(i) = New REALDATACALLBACK(AddressOf RealDataCallBack_3)
                                            m_lRealHandle(i) = NET_DVR_RealPlay_V40(m_lUserID(i), lpPreviewInfo(i), RealData(i), pUser(i))
                                        Case 4
                                            RealData(i) = New REALDATACALLBACK(AddressOf RealDataCallBack_4)
                                            m_lRealHandle(i) = NET_DVR_RealPlay_V40(m_lUserID(i), lpPreviewInfo(i), RealData(i), pUser(i))
                                        Case 5
                                            RealData(i) = New REALDATACALLBACK(AddressOf RealDataCallBack_5)
                                            m_lRealHandle(i) = NET_DVR_RealPlay_V40(m_lUserID(i), lpPreviewInfo(i), RealData(i), pUser(i))
                                    End Select
                                End If
                                ' A failed preview shows the SDK error code, and the loop
                                ' continues with the next camera.
                                If (m_lRealHandle(i) < 0) Then
                                    MessageBox.Show("鏡頭 (" + (i + 1).ToString + ") 取得即時影像, 錯誤代碼 = " + NET_DVR_GetLastError().ToString)
                                End If
                                ' Load sleeps on the UI thread for one second per started camera;
                                ' with four logged-in cameras, the form takes about four extra
                                ' seconds to appear.
                                System.Threading.Thread.Sleep(1000)
                            Else
                                m_lRealHandle(i) = -1
                            End If
                        End If
                    Catch ex As Exception
                    End Try
                Next
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Has an empty body, so stream data passed to this callback is discarded. It exists as the
    ''' callback argument NET_DVR_RealPlay_V40 requires. RealDataCallBack_1 to _5 are the same for
    ''' the other cameras.
    ''' </summary>
    Public Sub RealDataCallBack_0(ByVal lRealHandle As Int32, ByVal dwDataType As UInt32, ByVal pBuffer As IntPtr, ByVal dwBufSize As UInt32, ByVal pUser As IntPtr)

    End Sub
    Public Sub RealDataCallBack_1(ByVal lRealHandle As Int32, ByVal dwDataType As UInt32, ByVal pBuffer As IntPtr, ByVal dwBufSize As UInt32, ByVal pUser As IntPtr)

    End Sub
    Public Sub RealDataCallBack_2(ByVal lRealHandle As Int32, ByVal dwDataType As UInt32, ByVal pBuffer As IntPtr, ByVal dwBufSize As UInt32, ByVal pUser As IntPtr)

    End Sub

    Public Sub RealDataCallBack_3(ByVal lRealHandle As Int32, ByVal dwDataType As UInt32, ByVal pBuffer As IntPtr, ByVal dwBufSize As UInt32, ByVal pUser As IntPtr)

    End Sub

    Public Sub RealDataCallBack_4(ByVal lRealHandle As Int32, ByVal dwDataType As UInt32, ByVal pBuffer As IntPtr, ByVal dwBufSize As UInt32, ByVal pUser As IntPtr)

    End Sub

    Public Sub RealDataCallBack_5(ByVal lRealHandle As Int32, ByVal dwDataType As UInt32, ByVal pBuffer As IntPtr, ByVal dwBufSize As UInt32, ByVal pUser As IntPtr)

    End Sub

    ''' <summary>
    ''' Captures one SDK JPEG for camera PicIndex, from 1 to 6, using m_lUserID(PicIndex-1) and
    ''' TempImgN.jpg. It captions the image on a black band, saves it to s_Save_FileName and shows
    ''' it. If PicIndex is outside 1 to 6 or the capture fails, DebugImage stays Nothing,
    ''' Graphics.FromImage throws, and the outer Try swallows the error, so nothing is saved.
    ''' </summary>
    Private Sub Draw1(PicIndex As Integer, s_Save_FileName As String, MsgStr As String)
        Dim DebugImage As Image = Nothing
        Try
            ' Timer_HIK_Tick and the buttons call this method from the UI thread. Any other caller
            ' is re-run synchronously on the UI thread, because the method updates PictureBoxes.
            If Me.InvokeRequired Then
                Me.Invoke(Sub() Draw1(PicIndex, s_Save_FileName, MsgStr))
            Else
                Select Case PicIndex
                    Case 1
                        ' The old temp file is deleted first. If the capture writes nothing,
                        ' SafeImageFromFile then returns Nothing instead of reloading the previous
                        ' picture.
                        If System.IO.File.Exists(Application.StartupPath + "\TempImg1.jpg") Then
                            System.IO.File.Delete(Application.StartupPath + "\TempImg1.jpg")
                        End If
                        ' Requests channel 1 with the shared default lpJpegPara. The return value
                        ' is ignored, so failure only shows up as a missing file.
                        NET_DVR_CaptureJPEGPicture(m_lUserID(0), 1, lpJpegPara, Application.StartupPath + "\TempImg1.jpg")
                        ' Loading through SafeImageFromFile leaves no lock on the temp file, so
                        ' the next capture can delete it.
                        DebugImage = SafeImageFromFile(Application.StartupPath + "\TempImg1.jpg")
                    Case 2
                        If System.IO.File.Exists(Application.StartupPath + "\TempImg2.jpg") Then
                            System.IO.File.Delete(Application.StartupPath + "\TempImg2.jpg")
                        End If
                        NET_DVR_CaptureJPEGPicture(m_lUserID(1), 1, lpJpegPara, Application.StartupPath + "\TempImg2.jpg")
                        DebugImage = SafeImageFromFile(Application.StartupPath + "\TempImg2.jpg")
                    Case 3
                        If System.IO.File.Exists(Application.StartupPath + "\TempImg3.jpg") Then
                            System.IO.File.Delete(Application.StartupPath + "\TempImg3.jpg")
                        End If
                        NET_DVR_CaptureJPEGPicture(m_lUserID(2), 1, lpJpegPara, Application.StartupPath + "\TempImg3.jpg")
                        DebugImage = SafeImageFromFile(Application.StartupPath + "\TempImg3.jpg")
                    Case 4
                        If System.IO.File.Exists(Application.StartupPath + "\TempImg4.jpg") Then
                            System.IO.File.Delete(Application.StartupPath + "\TempImg4.jpg")
                        End If
                        NET_DVR_CaptureJPEGPicture(m_lUserID(3), 1, lpJpegPara, Application.StartupPath + "\TempImg4.jpg")
                        DebugImage = SafeImageFromFile(Application.StartupPath + "\TempImg4.jpg")
                    Case 5
                        If System.IO.File.Exists(Application.StartupPath + "\TempImg5.jpg") Then
                            System.IO.File.Delete(Application.StartupPath + "\TempImg5.jpg")
                        End If
                        NET_DVR_CaptureJPEGPicture(m_lUserID(4), 1, lpJpegPara, Application.StartupPath + "\TempImg5.jpg")
                        DebugImage = SafeImageFromFile(Application.StartupPath + "\TempImg5.jpg")
                    Case 6
                        If System.IO.File.Exists(Application.StartupPath + "\TempImg6.jpg") Then
                            System.IO.File.Delete(Application.StartupPath + "\TempImg6.jpg")
                        End If
                        NET_DVR_CaptureJPEGPicture(m_lUserID(5), 1, lpJpegPara, Application.StartupPath + "\TempImg6.jpg")
                        DebugImage = SafeImageFromFile(Application.StartupPath + "\TempImg6.jpg")
                End Select

                '產生繪圖板
                Dim postGraph As Graphics = Graphics.FromImage(DebugImage)

                '設定字型、顏色
                Dim Font As New Font("微軟正黑體", 40)
                Dim fntBrush As New SolidBrush(Color.FromArgb(255, 255, 255))

                '設定品質
                postGraph.CompositingQuality = Drawing2D.CompositingQuality.GammaCorrected

                '在統計資料上繪上黑色方塊
                postGraph.FillRectangle(Brushes.Black, 0, Int(DebugImage.Height - 70), DebugImage.Width, postGraph.MeasureString(MsgStr, Font).Height + 10) '設定字母的底色
                ' The white caption is drawn 10 px from the left edge and 5 px below the top of
                ' the band.
                postGraph.DrawString(MsgStr,
                                     Font, fntBrush, 10,
                                     Int(DebugImage.Height - 65)) '被繪的文字內容,字型,顏色
                Try
                    ' Any existing file of that name is removed, so a repeated capture replaces
                    ' it.
                    If System.IO.File.Exists(s_Save_FileName) Then
                        System.IO.File.Delete(s_Save_FileName)
                    End If

                    ' Saved through a FileStream: GDI+ opens a file name itself, so under Mono
                    ' MONO_IOMAP would not map the backslashes of the path.
                    Using saveStream As New FileStream(s_Save_FileName, FileMode.Create, FileAccess.Write)
                        DebugImage.Save(saveStream, System.Drawing.Imaging.ImageFormat.Jpeg)
                    End Using

                    Select Case PicIndex
                        Case 1, 2, 3
                            ' Cameras 1 to 3 share PictureBox1 and cameras 4 to 6 share
                            ' PictureBox2, so each new capture replaces the previous one from its
                            ' group.
                            PictureBox1.Image = Nothing
                            PictureBox1.Image = DebugImage

                        Case 4, 5, 6
                            PictureBox2.Image = Nothing
                            PictureBox2.Image = DebugImage
                    End Select
                Catch ex As Exception
                End Try
            End If
        Catch ex As Exception
        Finally
            ' Only the local reference is cleared. The Bitmap stays in use as the PictureBox
            ' image.
            DebugImage = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Runs on EmguThread. Opening the URL inside the Capture constructor blocks only this thread.
    ''' If it throws, _capture keeps its old value and gIsConn_IPCam stays False, and since no
    ''' frames arrive, Timer2 retries after 30 seconds.
    ''' </summary>
    Private Sub StartConn_IPCam()
        Try

            ' CvInvoke.UseOpenCL is a process-wide setting, so every camera thread sets the same
            ' value.
            CvInvoke.UseOpenCL = False
            _capture = New Capture(TextBox_Url.Text)
            ' No frames are grabbed until Start is called. Timer2_Tick makes that call on its next
            ' tick.
            AddHandler _capture.ImageGrabbed, AddressOf ProcessFrame

            gIsConn_IPCam = True
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Does the same as StartConn_IPCam for camera 2, reading the URL from TextBox_Url_2.
    ''' </summary>
    Private Sub StartConn_IPCam_2()
        Try

            CvInvoke.UseOpenCL = False
            _capture_2 = New Capture(TextBox_Url_2.Text)
            AddHandler _capture_2.ImageGrabbed, AddressOf ProcessFrame_2

            gIsConn_IPCam_2 = True
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Does the same as StartConn_IPCam for camera 3, reading the URL from TextBox_Url_3.
    ''' </summary>
    Private Sub StartConn_IPCam_3()
        Try
            CvInvoke.UseOpenCL = False
            _capture_3 = New Capture(TextBox_Url_3.Text)
            AddHandler _capture_3.ImageGrabbed, AddressOf ProcessFrame_3

            gIsConn_IPCam_3 = True
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Does the same as StartConn_IPCam for camera 4, reading the URL from TextBox_Url_4.
    ''' </summary>
    Private Sub StartConn_IPCam_4()
        Try
            CvInvoke.UseOpenCL = False
            _capture_4 = New Capture(TextBox_Url_4.Text)
            AddHandler _capture_4.ImageGrabbed, AddressOf ProcessFrame_4

            gIsConn_IPCam_4 = True
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Does the same as StartConn_IPCam for camera 5, reading the URL from TextBox_Url_5.
    ''' </summary>
    Private Sub StartConn_IPCam_5()
        Try
            CvInvoke.UseOpenCL = False
            _capture_5 = New Capture(TextBox_Url_5.Text)
            AddHandler _capture_5.ImageGrabbed, AddressOf ProcessFrame_5

            gIsConn_IPCam_5 = True
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Does the same as StartConn_IPCam for camera 6, but unlike the other five it shows a message
    ''' box when connecting fails.
    ''' </summary>
    Private Sub StartConn_IPCam_6()
        Try
            CvInvoke.UseOpenCL = False
            _capture_6 = New Capture(TextBox_Url_6.Text)
            AddHandler _capture_6.ImageGrabbed, AddressOf ProcessFrame_6

            gIsConn_IPCam_6 = True
        Catch ex As Exception
            MsgBox("StartConn_IPCam_6 error = " + ex.Message.ToString())
        End Try
    End Sub
    '測試開始照相
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' In the Emgu mode this only raises a flag, and ProcessFrame saves on the next frame. In
        ' the SDK mode it calls Draw1 directly, writing Capture1.jpg with a fixed caption and the
        ' current time.
        If gEnHik_IpCam = False Then
            gCapNow_Test = True
        Else
            Draw1(1, Application.StartupPath + "\Capture1.jpg", "陳主任測試停車場入1  " + Now().ToString("yyyy/MM/dd HH:mm:ss"))
        End If
    End Sub

    ''' <summary>
    ''' Works as a one-shot timer. It disables itself first, so the test image opens once per test
    ''' capture. Process.Start on a file path opens it in the application associated with .jpg.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Try
            Timer1.Enabled = False
            If System.IO.File.Exists(Application.StartupPath + "\TestIPCam_Image.jpg") Then
                System.Diagnostics.Process.Start(Application.StartupPath + "\TestIPCam_Image.jpg")
            End If
        Catch ex As Exception

        End Try
    End Sub

    '檢查畫面更新時間
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        ' Acts as the watchdog for camera 1. The first part starts the capture and turns on
        ' zooming; the second part rebuilds the connection when no frame has arrived for 30
        ' seconds.
        Try
            Try
                If Not _capture Is Nothing Then

                    If (_captureInProgress) Then
                    Else 'start the capture
                        gNeedScale = True
                        _capture.Start()
                    End If

                Else

                End If
            Catch ex As Exception
            End Try

            Try
                ' For example, with the last frame at 10:00:00 and a tick at 10:00:31, the
                ' difference is 31, which is at least 30, so the camera reconnects. Resetting the
                ' time first gives the new connection a full 30 seconds.
                If DateDiff(DateInterval.Second, GetFrameTime, Now()) >= 30 Then
                    GetFrameTime = Now()
                    ' The old Capture is stopped before a new thread replaces _capture.
                    If Not _capture Is Nothing Then _capture.Stop()

                    Try
                        ' Abort has its own Try, so a Nothing or finished thread does not prevent
                        ' the restart below.
                        EmguThread.Abort()
                        EmguThread = Nothing
                    Catch ex As Exception
                    End Try

                    Try
                        gIsConn_IPCam = False
                        EmguThread = New System.Threading.Thread(AddressOf StartConn_IPCam)
                        EmguThread.Start()
                    Catch ex As Exception
                    End Try
                End If
            Catch ex As Exception
            End Try
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Works as a one-shot timer: it disables itself, then sets ImageBox1 to zoom 0.5.
    ''' </summary>
    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        Try
            Timer3.Enabled = False
            ImageBox1.SetZoomScale(0.5, New Point(400, 400))
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Public entry point for a capture request. iID 1 to 6 maps to array index iID-1 and raises
    ''' that camera's gCapNow flag, but only if the camera is enabled and has a URL. Any other iID
    ''' does nothing. sUserID is stored even when no flag is raised.
    ''' </summary>
    Public Sub Get_Real_Image(iID As Integer, sUserID As String)
        Try
            ' The ID is kept in a single field, so a second request before Timer_HIK_Tick runs
            ' replaces the caption of the first.
            HIK_sUserID = sUserID
            Select Case iID
                Case 1
                    If gEnPhotoIPCam(0) = True And gIPCamURL(0) <> "" Then
                        gCapNow = True
                    End If
                Case 2
                    If gEnPhotoIPCam(1) = True And gIPCamURL(1) <> "" Then
                        gCapNow_2 = True
                    End If
                Case 3
                    If gEnPhotoIPCam(2) = True And gIPCamURL(2) <> "" Then
                        gCapNow_3 = True
                    End If
                Case 4
                    If gEnPhotoIPCam(3) = True And gIPCamURL(3) <> "" Then
                        gCapNow_4 = True
                    End If
                Case 5
                    If gEnPhotoIPCam(4) = True And gIPCamURL(4) <> "" Then
                        gCapNow_5 = True
                    End If
                Case 6
                    If gEnPhotoIPCam(5) = True And gIPCamURL(5) <> "" Then
                        gCapNow_6 = True
                    End If
            End Select
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same watchdog as Timer2_Tick, for camera 2.
    ''' </summary>
    Private Sub Timer2_2_Tick(sender As Object, e As EventArgs) Handles Timer2_2.Tick
        Try
            Try
                If Not _capture_2 Is Nothing Then

                    If (_captureInProgress_2) Then
                    Else 'start the capture
                        gNeedScale_2 = True
                        _capture_2.Start()
                    End If

                Else

                End If
            Catch ex As Exception
            End Try

            Try
                ' The check and reconnect are the same as camera 1, but use GetFrameTime_2,
                ' _capture_2 and EmguThread_2.
                If DateDiff(DateInterval.Second, GetFrameTime_2, Now()) >= 30 Then
                    GetFrameTime_2 = Now()
                    If Not _capture_2 Is Nothing Then _capture_2.Stop()

                    Try
                        EmguThread_2.Abort()
                        EmguThread_2 = Nothing
                    Catch ex As Exception
                    End Try

                    Try
                        gIsConn_IPCam_2 = False
                        EmguThread_2 = New System.Threading.Thread(AddressOf StartConn_IPCam_2)
                        EmguThread_2.Start()
                    Catch ex As Exception
                    End Try
                End If
            Catch ex As Exception
            End Try
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same watchdog as Timer2_Tick, for camera 3.
    ''' </summary>
    Private Sub Timer2_3_Tick(sender As Object, e As EventArgs) Handles Timer2_3.Tick
        Try
            Try
                If Not _capture_3 Is Nothing Then

                    If (_captureInProgress_3) Then
                    Else 'start the capture
                        gNeedScale_3 = True
                        _capture_3.Start()
                    End If

                Else

                End If
            Catch ex As Exception
            End Try

            Try
                If DateDiff(DateInterval.Second, GetFrameTime_3, Now()) >= 30 Then
                    GetFrameTime_3 = Now()
                    If Not _capture_3 Is Nothing Then _capture_3.Stop()

                    Try
                        EmguThread_3.Abort()
                        EmguThread_3 = Nothing
                    Catch ex As Exception
                    End Try

                    Try
                        gIsConn_IPCam_3 = False
                        EmguThread_3 = New System.Threading.Thread(AddressOf StartConn_IPCam_3)
                        EmguThread_3.Start()
                    Catch ex As Exception
                    End Try
                End If
            Catch ex As Exception
            End Try
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same watchdog as Timer2_Tick, for camera 4.
    ''' </summary>
    Private Sub Timer2_4_Tick(sender As Object, e As EventArgs) Handles Timer2_4.Tick
        Try
            Try
                If Not _capture_4 Is Nothing Then

                    If (_captureInProgress_4) Then
                    Else 'start the capture
                        gNeedScale_4 = True
                        _capture_4.Start()
                    End If

                Else

                End If
            Catch ex As Exception
            End Try

            Try
                If DateDiff(DateInterval.Second, GetFrameTime_4, Now()) >= 30 Then
                    GetFrameTime_4 = Now()
                    If Not _capture_4 Is Nothing Then _capture_4.Stop()

                    Try
                        EmguThread_4.Abort()
                        EmguThread_4 = Nothing
                    Catch ex As Exception
                    End Try

                    Try
                        gIsConn_IPCam_4 = False
                        EmguThread_4 = New System.Threading.Thread(AddressOf StartConn_IPCam_4)
                        EmguThread_4.Start()
                    Catch ex As Exception
                    End Try
                End If
            Catch ex As Exception
            End Try
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Polls the capture flags in order 1 to 6 and serves at most one per tick. If cameras 1 and 4
    ''' are both flagged, camera 1 is saved on this tick and camera 4 on the next. The caption joins
    ''' gParkName, HIK_sUserID and the current time.
    ''' </summary>
    Private Sub Timer_HIK_Tick(sender As Object, e As EventArgs) Handles Timer_HIK.Tick
        Try
            If gCapNow = True Then
                gCapNow = False
                ' The file name is read when this tick runs, not when the flag was raised, so a
                ' name changed in between is the one used.
                Draw1(1, Application.StartupPath + "\PhotoIn\" + gInRecordTimeFileName, gParkName + "  " + HIK_sUserID + "  " + Now().ToString("yyyy/MM/dd HH:mm:ss"))
            ElseIf gCapNow_2 = True Then
                gCapNow_2 = False
                Draw1(2, Application.StartupPath + "\PhotoIn\" + gInRecordTimeFileName, gParkName + "  " + HIK_sUserID + "  " + Now().ToString("yyyy/MM/dd HH:mm:ss"))
            ElseIf gCapNow_3 = True Then
                gCapNow_3 = False
                Draw1(3, Application.StartupPath + "\PhotoIn\" + gInRecordTimeFileName, gParkName + "  " + HIK_sUserID + "  " + Now().ToString("yyyy/MM/dd HH:mm:ss"))
            ElseIf gCapNow_4 = True Then
                gCapNow_4 = False
                ' Cameras 4 to 6 use gOutRecordTimeFileName, still inside PhotoIn.
                Draw1(4, Application.StartupPath + "\PhotoIn\" + gOutRecordTimeFileName, gParkName + "  " + HIK_sUserID + "  " + Now().ToString("yyyy/MM/dd HH:mm:ss"))
            ElseIf gCapNow_5 = True Then
                gCapNow_5 = False
                Draw1(5, Application.StartupPath + "\PhotoIn\" + gOutRecordTimeFileName, gParkName + "  " + HIK_sUserID + "  " + Now().ToString("yyyy/MM/dd HH:mm:ss"))
            ElseIf gCapNow_6 = True Then
                gCapNow_6 = False
                Draw1(6, Application.StartupPath + "\PhotoIn\" + gOutRecordTimeFileName, gParkName + "  " + HIK_sUserID + "  " + Now().ToString("yyyy/MM/dd HH:mm:ss"))
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Val of the minute is 0 only during the first minute of each hour. Every tick within that
    ''' minute restarts all six previews, with 250 ms of sleep per camera on the UI thread. One Try
    ''' covers all six cameras, so an exception skips the remaining ones for that tick.
    ''' </summary>
    Private Sub Timer_HIK_Re_Tick(sender As Object, e As EventArgs) Handles Timer_HIK_Re.Tick
        Try
            If Val(Now().ToString("mm")) = 0 Then
                Try
                    ' A camera with no IP was never logged in, so it is skipped.
                    If gHik_IP(0) <> "" Then
                        NET_DVR_StopRealPlay(m_lRealHandle(0))
                        Threading.Thread.Sleep(250)
                        ' A fresh delegate replaces the stored one, so RealData always holds the
                        ' delegate most recently handed to the SDK. The saved lpPreviewInfo is
                        ' reused unchanged.
                        RealData(0) = New REALDATACALLBACK(AddressOf RealDataCallBack_0)
                        m_lRealHandle(0) = NET_DVR_RealPlay_V40(m_lUserID(0), lpPreviewInfo(0), RealData(0), pUser(0))
                    End If
                    If gHik_IP(1) <> "" Then
                        NET_DVR_StopRealPlay(m_lRealHandle(1))
                        Threading.Thread.Sleep(250)
                        RealData(1) = New REALDATACALLBACK(AddressOf RealDataCallBack_1)
                        m_lRealHandle(1) = NET_DVR_RealPlay_V40(m_lUserID(1), lpPreviewInfo(1), RealData(1), pUser(1))
                    End If
                    If gHik_IP(2) <> "" Then
                        NET_DVR_StopRealPlay(m_lRealHandle(2))
                        Threading.Thread.Sleep(250)
                        RealData(2) = New REALDATACALLBACK(AddressOf RealDataCallBack_2)
                        m_lRealHandle(2) = NET_DVR_RealPlay_V40(m_lUserID(2), lpPreviewInfo(2), RealData(2), pUser(2))
                    End If
                    If gHik_IP(3) <> "" Then
                        NET_DVR_StopRealPlay(m_lRealHandle(3))
                        Threading.Thread.Sleep(250)
                        RealData(3) = New REALDATACALLBACK(AddressOf RealDataCallBack_3)
                        m_lRealHandle(3) = NET_DVR_RealPlay_V40(m_lUserID(3), lpPreviewInfo(3), RealData(3), pUser(3))
                    End If
                    If gHik_IP(4) <> "" Then
                        NET_DVR_StopRealPlay(m_lRealHandle(4))
                        Threading.Thread.Sleep(250)
                        RealData(4) = New REALDATACALLBACK(AddressOf RealDataCallBack_4)
                        m_lRealHandle(4) = NET_DVR_RealPlay_V40(m_lUserID(4), lpPreviewInfo(4), RealData(4), pUser(4))
                    End If
                    If gHik_IP(5) <> "" Then
                        NET_DVR_StopRealPlay(m_lRealHandle(5))
                        Threading.Thread.Sleep(250)
                        RealData(5) = New REALDATACALLBACK(AddressOf RealDataCallBack_5)
                        m_lRealHandle(5) = NET_DVR_RealPlay_V40(m_lUserID(5), lpPreviewInfo(5), RealData(5), pUser(5))
                    End If
                Catch ex As Exception

                End Try

            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' One-shot viewer for camera 5's test image, started by ProcessFrame_5 after a successful
    ''' save.
    ''' </summary>
    Private Sub Timer1_5_Tick(sender As Object, e As EventArgs) Handles Timer1_5.Tick
        Try
            Timer1_5.Enabled = False
            If System.IO.File.Exists(Application.StartupPath + "\TestIPCam_Image_5.jpg") Then
                System.Diagnostics.Process.Start(Application.StartupPath + "\TestIPCam_Image_5.jpg")
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' One-shot viewer for camera 6's test image, started by ProcessFrame_6 after a successful
    ''' save.
    ''' </summary>
    Private Sub Timer1_6_Tick(sender As Object, e As EventArgs) Handles Timer1_6.Tick
        Try
            Timer1_6.Enabled = False
            If System.IO.File.Exists(Application.StartupPath + "\TestIPCam_Image_6.jpg") Then
                System.Diagnostics.Process.Start(Application.StartupPath + "\TestIPCam_Image_6.jpg")
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same watchdog as Timer2_Tick, for camera 5.
    ''' </summary>
    Private Sub Timer2_5_Tick(sender As Object, e As EventArgs) Handles Timer2_5.Tick
        Try
            Try
                If Not _capture_5 Is Nothing Then

                    If (_captureInProgress_5) Then
                    Else 'start the capture
                        gNeedScale_5 = True
                        _capture_5.Start()
                    End If

                Else

                End If
            Catch ex As Exception
            End Try

            Try
                If DateDiff(DateInterval.Second, GetFrameTime_5, Now()) >= 30 Then
                    GetFrameTime_5 = Now()
                    If Not _capture_5 Is Nothing Then _capture_5.Stop()

                    Try
                        EmguThread_5.Abort()
                        EmguThread_5 = Nothing
                    Catch ex As Exception
                    End Try

                    Try
                        gIsConn_IPCam_5 = False
                        EmguThread_5 = New System.Threading.Thread(AddressOf StartConn_IPCam_5)
                        EmguThread_5.Start()
                    Catch ex As Exception
                    End Try
                End If
            Catch ex As Exception
            End Try
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same watchdog as Timer2_Tick, for camera 6.
    ''' </summary>
    Private Sub Timer2_6_Tick(sender As Object, e As EventArgs) Handles Timer2_6.Tick
        Try
            Try
                If Not _capture_6 Is Nothing Then

                    If (_captureInProgress_6) Then
                    Else 'start the capture
                        gNeedScale_6 = True
                        _capture_6.Start()
                    End If

                Else

                End If
            Catch ex As Exception
            End Try

            Try
                If DateDiff(DateInterval.Second, GetFrameTime_6, Now()) >= 30 Then
                    GetFrameTime_6 = Now()
                    If Not _capture_6 Is Nothing Then _capture_6.Stop()

                    Try
                        EmguThread_6.Abort()
                        EmguThread_6 = Nothing
                    Catch ex As Exception
                    End Try

                    Try
                        gIsConn_IPCam_6 = False
                        EmguThread_6 = New System.Threading.Thread(AddressOf StartConn_IPCam_6)
                        EmguThread_6.Start()
                    Catch ex As Exception
                    End Try
                End If
            Catch ex As Exception
            End Try
        Catch ex As Exception
        End Try
    End Sub
    '測試開始照相
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        ' Test capture for camera 4: a flag in the Emgu mode, or an immediate Draw1 writing
        ' Capture4.jpg in the SDK mode.
        If gEnHik_IpCam = False Then
            gCapNow_Test_4 = True
        Else
            Draw1(4, Application.StartupPath + "\Capture4.jpg", "陳主任測試停車場出1  " + Now().ToString("yyyy/MM/dd HH:mm:ss"))
        End If
    End Sub
    '測試開始照相
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        ' Test capture for camera 5: a flag in the Emgu mode, or Draw1 writing Capture5.jpg.
        If gEnHik_IpCam = False Then
            gCapNow_Test_5 = True
        Else
            Draw1(5, Application.StartupPath + "\Capture5.jpg", "陳主任測試停車場出2  " + Now().ToString("yyyy/MM/dd HH:mm:ss"))
        End If
    End Sub
    '測試開始照相
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        ' Test capture for camera 6: a flag in the Emgu mode, or Draw1 writing Capture6.jpg.
        If gEnHik_IpCam = False Then
            gCapNow_Test_6 = True
        Else
            Draw1(6, Application.StartupPath + "\Capture6.jpg", "陳主任測試停車場出3  " + Now().ToString("yyyy/MM/dd HH:mm:ss"))
        End If
    End Sub
    '重新連線
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        ' Manual restart of camera 4's preview (index 3). It follows the same stop, wait, new
        ' delegate and RealPlay sequence as Timer_HIK_Re_Tick, without checking gHik_IP.
        Try
            NET_DVR_StopRealPlay(m_lRealHandle(3))
            Threading.Thread.Sleep(250)
            RealData(3) = New REALDATACALLBACK(AddressOf RealDataCallBack_3)
            m_lRealHandle(3) = NET_DVR_RealPlay_V40(m_lUserID(3), lpPreviewInfo(3), RealData(3), pUser(3))
        Catch ex As Exception

        End Try
    End Sub
    '重新連線
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        ' Manual restart of camera 5's preview, at index 4.
        Try
            NET_DVR_StopRealPlay(m_lRealHandle(4))
            Threading.Thread.Sleep(250)
            RealData(4) = New REALDATACALLBACK(AddressOf RealDataCallBack_4)
            m_lRealHandle(4) = NET_DVR_RealPlay_V40(m_lUserID(4), lpPreviewInfo(4), RealData(4), pUser(4))
        Catch ex As Exception

        End Try
    End Sub
    '重新連線
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        ' Manual restart of camera 6's preview, at index 5.
        Try
            NET_DVR_StopRealPlay(m_lRealHandle(5))
            Threading.Thread.Sleep(250)
            RealData(5) = New REALDATACALLBACK(AddressOf RealDataCallBack_5)
            m_lRealHandle(5) = NET_DVR_RealPlay_V40(m_lUserID(5), lpPreviewInfo(5), RealData(5), pUser(5))
        Catch ex As Exception

        End Try
    End Sub
    '重新連線
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' Manual restart of camera 1's preview, at index 0.
        Try
            NET_DVR_StopRealPlay(m_lRealHandle(0))
            Threading.Thread.Sleep(250)
            RealData(0) = New REALDATACALLBACK(AddressOf RealDataCallBack_0)
            m_lRealHandle(0) = NET_DVR_RealPlay_V40(m_lUserID(0), lpPreviewInfo(0), RealData(0), pUser(0))
        Catch ex As Exception
        End Try
    End Sub
    '重新連線
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' Manual restart of camera 2's preview, at index 1.
        Try
            NET_DVR_StopRealPlay(m_lRealHandle(1))
            Threading.Thread.Sleep(250)
            RealData(1) = New REALDATACALLBACK(AddressOf RealDataCallBack_1)
            m_lRealHandle(1) = NET_DVR_RealPlay_V40(m_lUserID(1), lpPreviewInfo(1), RealData(1), pUser(1))
        Catch ex As Exception
        End Try
    End Sub
    '重新連線
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        ' Manual restart of camera 3's preview, at index 2.
        Try
            NET_DVR_StopRealPlay(m_lRealHandle(2))
            Threading.Thread.Sleep(250)
            RealData(2) = New REALDATACALLBACK(AddressOf RealDataCallBack_2)
            m_lRealHandle(2) = NET_DVR_RealPlay_V40(m_lUserID(2), lpPreviewInfo(2), RealData(2), pUser(2))
        Catch ex As Exception

        End Try
    End Sub
    '測試檢查畫面
    Private Sub Timer1_2_Tick(sender As Object, e As EventArgs) Handles Timer1_2.Tick
        ' One-shot viewer for camera 2's test image, enabled by ProcessFrame_2.
        Try
            Timer1_2.Enabled = False
            If System.IO.File.Exists(Application.StartupPath + "\TestIPCam_Image_2.jpg") Then
                System.Diagnostics.Process.Start(Application.StartupPath + "\TestIPCam_Image_2.jpg")
            End If
        Catch ex As Exception

        End Try
    End Sub
    '測試檢查畫面
    Private Sub Timer1_3_Tick(sender As Object, e As EventArgs) Handles Timer1_3.Tick
        ' One-shot viewer for camera 3's test image, enabled by ProcessFrame_3.
        Try
            Timer1_3.Enabled = False
            If System.IO.File.Exists(Application.StartupPath + "\TestIPCam_Image_3.jpg") Then
                System.Diagnostics.Process.Start(Application.StartupPath + "\TestIPCam_Image_3.jpg")
            End If
        Catch ex As Exception

        End Try
    End Sub
    '測試檢查畫面
    Private Sub Timer1_4_Tick(sender As Object, e As EventArgs) Handles Timer1_4.Tick
        ' One-shot viewer for camera 4's test image, enabled by ProcessFrame_4.
        Try
            Timer1_4.Enabled = False
            If System.IO.File.Exists(Application.StartupPath + "\TestIPCam_Image_4.jpg") Then
                System.Diagnostics.Process.Start(Application.StartupPath + "\TestIPCam_Image_4.jpg")
            End If
        Catch ex As Exception

        End Try
    End Sub
    '測試開始照相
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Test capture for camera 2: a flag in the Emgu mode, or Draw1 writing Capture2.jpg.
        If gEnHik_IpCam = False Then
            gCapNow_Test_2 = True
        Else
            Draw1(2, Application.StartupPath + "\Capture2.jpg", "陳主任測試停車場入2  " + Now().ToString("yyyy/MM/dd HH:mm:ss"))
        End If
    End Sub
    '測試開始照相
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Test capture for camera 3: a flag in the Emgu mode, or Draw1 writing Capture3.jpg.
        If gEnHik_IpCam = False Then
            gCapNow_Test_3 = True
        Else
            Draw1(3, Application.StartupPath + "\Capture3.jpg", "陳主任測試停車場入3  " + Now().ToString("yyyy/MM/dd HH:mm:ss"))
        End If
    End Sub
    '假測試
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' The name follows the pattern Test4_MMdd_HHmmss.jpg.
        gOutRecordTimeFileName = "Test4_" + Now().ToString("MMdd_HHmmss") + ".jpg"
        ' The name is set before the flag, so whichever handler serves camera 4 (ProcessFrame_4 or
        ' Timer_HIK_Tick) saves under this test name in PhotoIn.
        gCapNow_4 = True
    End Sub

    ''' <summary>
    ''' Holds the sUserID from the latest Get_Real_Image call, used only in Timer_HIK_Tick captions.
    ''' </summary>
    Private HIK_sUserID As String

#End Region


    ''' <summary>
    ''' Declared with upper bound 5, so it has six slots, one per camera index 0 to 5. Each slot
    ''' keeps its callback delegate referenced for as long as the SDK may call it.
    ''' </summary>
    Public RealData(5) As REALDATACALLBACK
    ''' <summary>
    ''' New IntPtr() is a zero pointer, and it is passed as the user argument of each RealPlay call.
    ''' </summary>
    Dim pUser(5) As IntPtr
    ''' <summary>
    ''' One default-constructed JPEG parameter block is shared by every Draw1 capture.
    ''' </summary>
    Dim lpJpegPara As NET_DVR_JPEGPARA = New NET_DVR_JPEGPARA
#Region "讀取檔案不鎖定"
    ''' <summary>
    ''' Loads an image through a FileStream closed by Using, so no open handle is left on the file
    ''' and Draw1 can delete or overwrite it next time. The decoded image is copied into a new
    ''' Bitmap, which needs no stream after the Using. Returns Nothing if the file cannot be opened
    ''' or decoded.
    ''' </summary>
    Public Shared Function SafeImageFromFile(path As String) As Image
        Try
            ' Both resources are disposed when the block ends, decoded first and then the stream.
            Using fileStream As New FileStream(path, FileMode.Open, FileAccess.Read), decoded As Image = Image.FromStream(fileStream)
                ' The copy has to be taken inside the Using, because decoded is disposed when the
                ' block ends.
                Dim ans = New Bitmap(decoded)
                SafeImageFromFile = ans
                ' Exit Function still runs the Using disposals. On any exception the function
                ' falls through and returns its default, Nothing.
                Exit Function
            End Using
        Catch ex As Exception
        End Try
    End Function

#End Region
End Class
