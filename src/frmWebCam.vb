' Shows a live webcam preview inside PictureBox1 and stamps captured frames with text. The Video
' for Windows capture window does the work: its handle goes into the hWnd field, and every other
' method sends messages to that handle. PreviewVideo must run first, and it runs again after
' StopPreviewWindow whenever the layout changes. Each capture tells the driver to copy the current
' frame to the clipboard, then reads it back as a Bitmap. The frame is drawn on with dFont and the
' gCam*, gEnMask and gShow* settings, shown in PictureBox2, and saved to disk by some paths.
Imports System.Runtime.InteropServices
Imports System.Drawing
Imports System.Data
Imports System.Windows.Forms
Imports System.Drawing.Imaging

Public Class frmWebCam
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WM_CAP_START is the WM_USER base, and each capture message below is a fixed offset from it,
    ''' so WM_CAP_DRIVER_CONNECT is &amp;H400 + 10 = &amp;H40A.
    ''' </summary>
    Const WM_CAP_START As Short = &H400S
    Const WS_CHILD As Integer = &H40000000
    Const WS_VISIBLE As Integer = &H10000000
    Const WM_CAP_DRIVER_CONNECT As Integer = WM_CAP_START + 10
    Const WM_CAP_DRIVER_DISCONNECT As Integer = WM_CAP_START + 11
    Const WM_CAP_EDIT_COPY As Integer = WM_CAP_START + 30
    Const WM_CAP_SEQUENCE As Integer = WM_CAP_START + 62
    Const WM_CAP_FILE_SAVEAS As Integer = WM_CAP_START + 23
    Const WM_CAP_SET_SCALE As Integer = WM_CAP_START + 53
    Const WM_CAP_SET_PREVIEWRATE As Integer = WM_CAP_START + 52
    Const WM_CAP_SET_PREVIEW As Integer = WM_CAP_START + 50
    Const SWP_NOMOVE As Short = &H2S
    Const SWP_NOSIZE As Integer = 1
    Const SWP_NOZORDER As Short = &H4S
    Const HWND_BOTTOM As Integer = 1
    Const WM_CAP_DLG_VIDEOFORMAT As Long = WM_CAP_START + 41
    Const WM_CAP_GET_STATUS As Long = WM_CAP_START + 54

    ''' <summary>
    ''' VideoSource is the driver index passed to WM_CAP_DRIVER_CONNECT, and hWnd is the capture
    ''' window handle shared by every method that sends capture messages.
    ''' </summary>
    Dim VideoSource As Integer
    Dim hWnd As Integer
    ''' <summary>
    ''' capGetStatus fills capstatusC, but only when the driver reports success, so a failed query
    ''' leaves the previous contents in place.
    ''' </summary>
    Public capstatusC As CAPSTATUS
    ''' <summary>
    ''' GCHandle.Alloc with Pinned throws ArgumentException for objects that hold references, so o
    ''' must be blittable, such as a primitive array.
    ''' </summary>
    Public Function VarPtrAny(ByVal o As Object) As Integer
        ' 利用 GCHandle.Alloc 以 Pinned 型別建立 GCHandle。
        Dim g As GCHandle = GCHandle.Alloc(o, GCHandleType.Pinned)
        ' 使用 GCHandle 的 AddrOfPinnedObject() 取得物件的位址。
        Dim p As Integer = g.AddrOfPinnedObject().ToInt32()
        ' Pinned 型別 GCHandle 必須利用呼叫 Free() 方法來明確釋出。
        ' 必須對每個配置 GCHandle 的呼叫釋出 GCHandle，否則會導致記憶體洩漏。
        g.Free()
        ' 傳回物件記憶體位址
        Return p
    End Function

    ''' <summary>
    ''' VFWPOINT has the same two-Integer layout as a native POINT, so it can sit inline inside
    ''' CAPSTATUS.
    ''' </summary>
    Public Structure VFWPOINT
        Dim X As Integer
        Dim Y As Integer
    End Structure

    ''' <summary>
    ''' CAPSTATUS is marshalled field by field into the driver's status block, so the field order
    ''' and the Integer sizes must stay exactly as they are, or the driver writes into the wrong
    ''' members.
    ''' </summary>
    Public Structure CAPSTATUS
        Dim uiImageWidth As Integer
        Dim uiImageHeight As Integer
        Dim fLiveWindow As Integer
        Dim fOverlayWindow As Integer
        Dim fScale As Integer
        Dim ptScroll As VFWPOINT
        Dim fUsingDefaultPalette As Integer
        Dim fAudioHardware As Integer
        Dim fCapFileExists As Integer
        Dim dwCurrentVideoFrame As Integer
        Dim dwCurrentVideoFramesDropped As Integer
        Dim dwCurrentWaveSamples As Integer
        Dim dwCurrentTimeElapsedMS As Integer
        Dim hPalCurrent As Integer
        Dim fCapturingNow As Integer
        Dim dwReturn As Integer
        Dim wNumVideoAllocated As Integer
        Dim wNumAudioAllocated As Integer
    End Structure
    Declare Function capGetDriverDescriptionA Lib "avicap32.dll" (ByVal wDriverIndex As Short, ByVal lpszName As String, ByVal cbName As Integer, ByVal lpszVer As String, ByVal cbVer As Integer) As Boolean
    Declare Function capCreateCaptureWindowA Lib "avicap32.dll" (ByVal lpszWindowName As String, ByVal dwStyle As Integer, ByVal x As Integer, ByVal y As Integer, ByVal nWidth As Integer, ByVal nHeight As Short, ByVal hWnd As Integer, ByVal nID As Integer) As Integer
    Declare Function SendMessage Lib "user32" Alias "SendMessageA" (ByVal hwnd As Integer, ByVal Msg As Integer, ByVal wParam As Integer, <MarshalAs(UnmanagedType.AsAny)> ByVal lParam As Object) As Integer
    Declare Function SetWindowPos Lib "user32" (ByVal hwnd As Integer, ByVal hWndInsertAfter As Integer, ByVal x As Integer, ByVal y As Integer, ByVal cx As Integer, ByVal cy As Integer, ByVal wFlags As Integer) As Integer
    Declare Function DestroyWindow Lib "user32" (ByVal hndw As Integer) As Boolean
    Declare Function SendMessage2 Lib "user32" Alias "SendMessageA" (ByVal hwnd As Integer,
                                          ByVal wMsg As Integer,
                                          ByVal wParam As Integer,
                                          ByRef lParam As CAPSTATUS) As Boolean

    Declare Function GetTextExtentPoint32 Lib "gdi32" _
        Alias "GetTextExtentPoint32A" (ByVal hDC As Long, _
        ByVal lpsz As String, ByVal cbString As Long, _
        lpSize As Size) As Long
    Declare Function SendMessageC Lib "user32" Alias "SendMessageA" (ByVal hwnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer, ByRef lParam As CAPSTATUS) As Boolean


    ''' <summary>
    ''' Returns False when the message fails or throws, because the exception is swallowed; a True
    ''' result means capstatusC now holds a fresh copy.
    ''' </summary>
    Function capGetStatus(ByVal lwnd As Integer) As Boolean
        capGetStatus = False
        Try
            Dim Status As CAPSTATUS
            ' The size of the structure goes in wParam so the driver knows how many bytes it may
            ' write into the ByRef buffer.
            capGetStatus = SendMessageC(lwnd, WM_CAP_GET_STATUS,
            Marshal.SizeOf(Status), Status)
            If capGetStatus Then capstatusC = Status
        Catch ex As Exception
        End Try
    End Function
    Private Sub frmWebCam_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The prompt appears only for CHT, CHS and EN; any other gLanguageMode value skips it and
        ' the form closes without asking. Answering No sets e.Cancel, which keeps the form and its
        ' preview open.
        Select Case gLanguageMode
            Case "CHT"
                If MsgBox("如果關閉此視窗，照相功能將無法使用！" & vbNewLine & "確定要關閉？", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "訊息提示") = vbNo Then e.Cancel = True
            Case "CHS"
                If MsgBox("如果关闭此窗口，摄像功能将无法使用！" & vbNewLine & "确定要关闭？", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "信息提示") = vbNo Then e.Cancel = True
            Case "EN"
                If MsgBox("If Close This Form，Capture Photo Will Disable！" & vbNewLine & "Are You Sure？", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Message") = vbNo Then e.Cancel = True
        End Select
    End Sub

    Private Sub frmWebCam_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Retrieve the name and version number of
        ' the first ten drivers.
        CheckForIllegalCrossThreadCalls = False
        ' The 80-space strings act as buffers that capGetDriverDescriptionA writes into, and 80 is
        ' passed as their size so the driver does not write past them.
        Dim strDeviceName As String = Space(80)
        Dim strDeviceVersion As String = Space(80)
        Try
            WebCamList.Clear()
            ' dFont is built in World units, so its Size is in image pixels, which the footer
            ' maths below relies on.
            dFont = New System.Drawing.Font(gCamFontName, gCamFontsize, gCamFontStyle, GraphicsUnit.World)
            'WebCam初使化
            Dim i As Integer = 0
            ' Probes driver indexes 0 through 9, adding each one that answers to WebCamList under
            ' its index, so a missing index 3 simply leaves a gap.
            Do While i <= 9
                If capGetDriverDescriptionA(i, strDeviceName, 80, strDeviceVersion, 80) = True Then
                    WebCamList.Add(i, strDeviceName.Trim())
                End If
                i += 1
            Loop
            'WebCam預覽初使化
            VideoSource = 0
            PreviewVideo(PictureBox1)
        Catch ex As Exception
            MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Error Message")
        End Try
    End Sub

    Private Sub PreviewVideo(ByVal pbCtrl As PictureBox)

        Try
            Try
                ' The capture window is made a visible child of the PictureBox at size 0x0; it
                ' stays invisible in practice until SetWindowPos sizes it after a successful
                ' connect.
                Me.hWnd = capCreateCaptureWindowA(CStr(VideoSource), WS_VISIBLE Or WS_CHILD, 0, 0, 0, 0, pbCtrl.Handle.ToInt32, 0)
                ' A nonzero reply converts to True, so any successful connect takes the setup
                ' branch. On failure the empty window is destroyed, but hWnd still holds the stale
                ' handle.
                If SendMessage(hWnd, WM_CAP_DRIVER_CONNECT, VideoSource, 0) Then
                    ' True converts to -1 as wParam, which is nonzero, so scaling to the window is
                    ' switched on.
                    SendMessage(hWnd, WM_CAP_SET_SCALE, True, 0)
                    ' The preview rate is in milliseconds per frame, so 30 asks for about 33
                    ' frames per second.
                    SendMessage(hWnd, WM_CAP_SET_PREVIEWRATE, 30, 0)
                    SendMessage(hWnd, WM_CAP_SET_PREVIEW, True, 0)
                    ' SWP_NOMOVE and SWP_NOZORDER keep the window at 0,0 and ignore HWND_BOTTOM,
                    ' so only the size changes, to fill the PictureBox.
                    SetWindowPos(hWnd, HWND_BOTTOM, 0, 0, pbCtrl.Width, pbCtrl.Height, SWP_NOMOVE Or SWP_NOZORDER)
                Else
                    DestroyWindow(hWnd)
                End If
            Catch ex As Exception
                MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Error Message")
            End Try
        Finally
        End Try
    End Sub

    Private Sub StopPreviewWindow()
        Try
            ' The driver is disconnected before the window is destroyed, so the device is released
            ' before its window goes away.
            SendMessage(hWnd, WM_CAP_DRIVER_DISCONNECT, VideoSource, 0)
            DestroyWindow(Me.hWnd)
        Catch ex As Exception
            MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Error Message")
        End Try
    End Sub

    Private Sub ToolStripButton1_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton1.Click
        Try
            ' &H429 equals WM_CAP_START + 41, the value of WM_CAP_DLG_VIDEOFORMAT. The driver's
            ' video format dialog opens, and the layout is then rebuilt for the new frame size.
            SendMessage(Me.hWnd, &H429, 0, 0&)
            ResizeCaptureWindow(Me.hWnd)
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' The hCapWnd argument is not read; the method always works on the hWnd field.
    ''' </summary>
    Public Sub ResizeCaptureWindow(ByVal hCapWnd As Long)
        Try
            ' A test frame is grabbed through the clipboard to learn the new frame size, which
            ' replaces whatever the clipboard held.
            SendMessage(hWnd, WM_CAP_EDIT_COPY, 0, 0)
            Dim data As IDataObject
            data = Clipboard.GetDataObject
            If data.GetDataPresent(GetType(System.Drawing.Bitmap)) Then
                Dim bmap As Image
                bmap = CType(data.GetData(GetType(System.Drawing.Bitmap)), Bitmap)
                StopPreviewWindow()
                Me.Width = bmap.Width + 40
                Me.Height = bmap.Height + 80
                ' PictureBox2 is parked far off-screen while the sizes change, then placed 6
                ' pixels to the right of PictureBox1 at the same top.
                PictureBox2.Top = 10000
                PictureBox2.Left = 10000
                PictureBox1.Width = bmap.Width
                PictureBox1.Height = bmap.Height
                PictureBox2.Width = bmap.Width
                PictureBox2.Height = bmap.Height
                PictureBox2.Top = PictureBox1.Top
                PictureBox2.Left = PictureBox1.Left + PictureBox1.Width + 6
            Else
                StopPreviewWindow()
            End If
            ' These later lines settle the final size. For a 640x480 frame the form ends up 640 +
            ' 640 + 40 = 1320 wide and 480 + 75 = 555 high.
            Me.Width = PictureBox1.Width + PictureBox2.Width + 40
            Me.Height = PictureBox2.Height + 75
            ' The preview stopped above is restarted here so the capture window is rebuilt at
            ' PictureBox1's new size.
            PreviewVideo(PictureBox1)
        Catch ex As Exception
            MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Error Message")
        End Try
    End Sub


    ''' <summary>
    ''' This button takes a test shot with the time and park name on top and a fixed text at the
    ''' bottom, shown in PictureBox2 and not saved.
    ''' </summary>
    Private Sub ToolStripButton2_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton2.Click
        Try
            SendMessage(hWnd, WM_CAP_EDIT_COPY, 0, 0)
            Dim data As IDataObject
            data = Clipboard.GetDataObject
            If data.GetDataPresent(GetType(System.Drawing.Bitmap)) Then
                Dim bmap As Image
                Dim graph As Graphics
                Dim tPen As SolidBrush
                Dim mPen As SolidBrush
                Dim footNote As System.Drawing.Rectangle
                bmap = CType(data.GetData(GetType(System.Drawing.Bitmap)), Bitmap)
                graph = Graphics.FromImage(bmap)
                tPen = New SolidBrush(Color.FromArgb(gCamFontColor))
                mPen = New SolidBrush(Color.FromArgb(gMaskColor))
                ' The band is 1.6 times the font size, so a size of 20 gives a 32-pixel band; X
                ' and Y default to 0, so this top band starts at the corner.
                footNote.Height = gCamFontsize * 1.6
                footNote.Width = bmap.Width
                If gEnMask = True Then graph.FillRectangle(mPen, footNote)
                Dim footStr As String = ""
                If gShowTime Then footStr = Now.ToString("yyyy/MM/dd HH:mm:ss") & " "
                If gShowParkName Then footStr = footStr & gParkName
                graph.DrawString(footStr, dFont, tPen, 0, 0)
                If gShowUserInfo Then
                    ' The bottom band starts 1.6 font sizes above the bottom edge and the text 1.5
                    ' sizes, so with size 20 on a 480-high frame the band begins at 448 and the
                    ' text at 450.
                    footNote.Y = bmap.Height - (dFont.Size * 1.6)
                    If gEnMask = True Then graph.FillRectangle(mPen, footNote)
                    graph.DrawString("Photography Test", dFont, tPen, 0, bmap.Height - (dFont.Size * 1.5))
                End If
                graph.Dispose()
                tPen.Dispose()
                mPen.Dispose()
                ' The brushes and Graphics are disposed before the bitmap is handed to
                ' PictureBox2, so the box gets a finished image.
                ReplaceImage(PictureBox2, bmap)
                PictureBox2.Width = bmap.Width
                PictureBox2.Height = bmap.Height
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' tText is drawn at the top left. bText is drawn at the bottom only when gShowUserInfo is set,
    ''' and then the JPEG is written.
    ''' </summary>
    Public Sub CapPhoto(ByVal tText As String, ByVal bText As String, ByVal fName As String)
        Try
            SendMessage(hWnd, WM_CAP_EDIT_COPY, 0, 0)
            Dim data As IDataObject
            data = Clipboard.GetDataObject
            If data.GetDataPresent(GetType(System.Drawing.Bitmap)) Then
                Dim bmap As Image
                Dim graph As Graphics
                Dim tPen As SolidBrush
                Dim mPen As SolidBrush
                Dim footNote As System.Drawing.Rectangle
                bmap = CType(data.GetData(GetType(System.Drawing.Bitmap)), Bitmap)
                graph = Graphics.FromImage(bmap)
                tPen = New SolidBrush(Color.FromArgb(gCamFontColor))
                mPen = New SolidBrush(Color.FromArgb(gMaskColor))
                footNote.Height = gCamFontsize * 1.6
                footNote.Width = bmap.Width
                If gEnMask = True Then graph.FillRectangle(mPen, footNote)
                graph.DrawString(tText, dFont, tPen, 0, 0)
                If gShowUserInfo Then
                    footNote.Y = bmap.Height - (dFont.Size * 1.6)
                    If gEnMask = True Then graph.FillRectangle(mPen, footNote)
                    graph.DrawString(bText, dFont, tPen, 0, bmap.Height - (dFont.Size * 1.5))
                End If
                graph.Dispose()
                tPen.Dispose()
                mPen.Dispose()
                ReplaceImage(PictureBox2, bmap)
                PictureBox2.Width = bmap.Width
                PictureBox2.Height = bmap.Height
                ' gCamSavePath is joined with no separator added, so it must already end in one;
                ' ".jpg" is appended to fName here.
                bmap.Save(gCamSavePath & fName & ".jpg", ImageFormat.Jpeg)
            End If
        Catch ex As Exception
            MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Error Message")
        End Try
    End Sub

    ''' <summary>
    ''' Only the top line is drawn here, built from the time and park name settings; the bottom line
    ''' can be added later with AddUserInfo.
    ''' </summary>
    Public Sub CapPhotoNoSave(ByVal tText As String, ByVal bText As String)
        Try
            SendMessage(hWnd, WM_CAP_EDIT_COPY, 0, 0)
            Dim data As IDataObject
            data = Clipboard.GetDataObject
            If data.GetDataPresent(GetType(System.Drawing.Bitmap)) Then
                Dim bmap As Image
                Dim graph As Graphics
                Dim tPen As SolidBrush
                Dim mPen As SolidBrush
                Dim footNote As System.Drawing.Rectangle
                bmap = CType(data.GetData(GetType(System.Drawing.Bitmap)), Bitmap)
                graph = Graphics.FromImage(bmap)
                tPen = New SolidBrush(Color.FromArgb(gCamFontColor))
                mPen = New SolidBrush(Color.FromArgb(gMaskColor))
                Dim footStr As String = ""
                If gShowTime Then footStr = Now.ToString("yyyy/MM/dd HH:mm:ss") & " "
                If gShowParkName Then footStr = footStr & gParkName
                footNote.Height = gCamFontsize * 1.6
                footNote.Width = bmap.Width
                If gEnMask = True Then graph.FillRectangle(mPen, footNote)
                graph.DrawString(footStr, dFont, tPen, 0, 0)
                graph.Dispose()
                tPen.Dispose()
                mPen.Dispose()
                ReplaceImage(PictureBox2, bmap)
                PictureBox2.Width = bmap.Width
                PictureBox2.Height = bmap.Height
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Draws onto the image already in PictureBox2, so a capture must come first; with no image,
    ''' the Nothing bitmap throws and the exception is swallowed.
    ''' </summary>
    Public Sub AddUserInfo(ByVal bText As String)
        Dim bmap As Image
        Dim footNote As System.Drawing.Rectangle
        Dim tPen As New SolidBrush(Color.FromArgb(gCamFontColor))
        Dim mPen As New SolidBrush(Color.FromArgb(gMaskColor))
        Try
            bmap = PictureBox2.Image
            Dim graph As Graphics = Graphics.FromImage(bmap)
            footNote.Height = gCamFontsize * 1.6
            footNote.Width = bmap.Width
            footNote.Y = bmap.Height - (dFont.Size * 1.6)
            If gEnMask = True Then graph.FillRectangle(mPen, footNote)
            ' The text Y uses PictureBox2.Height while the band uses bmap.Height; they agree
            ' because each capture sets the box to the bitmap size.
            graph.DrawString(bText, dFont, tPen, 0, PictureBox2.Height - (dFont.Size * 1.5))
            PictureBox2.Image = bmap
            PictureBox2.Width = bmap.Width
            PictureBox2.Height = bmap.Height
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' fName is used as given, with no ".jpg" added, unlike CapPhoto.
    ''' </summary>
    Public Sub SavePhoto(ByVal fName As String)
        Try
            PictureBox2.Image.Save(gCamSavePath & fName, ImageFormat.Jpeg)
        Catch ex As Exception
            MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Error Message")
        End Try
    End Sub
    Private Sub ToolStripButton3_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton3.Click
        FontDialog1.Font = dFont
        FontDialog1.Color = Color.FromArgb(gCamFontColor)
        ' The dialog result is not checked, so whatever Font and Color the dialog reports are
        ' taken and saved.
        FontDialog1.ShowDialog()
        dFont = FontDialog1.Font
        gCamFontColor = FontDialog1.Color.ToArgb
        Try
            Dim MyConfiguration As System.Configuration.Configuration
            Dim kemyConfiguration As System.Configuration.KeyValueConfigurationCollection
            MyConfiguration = System.Configuration.ConfigurationManager.OpenExeConfiguration(System.Configuration.ConfigurationUserLevel.None)
            kemyConfiguration = MyConfiguration.AppSettings.Settings
            ' Each key is removed before it is added, so the saved file holds just the new value
            ' for each of the four settings.
            kemyConfiguration.Remove("CamFontName")
            kemyConfiguration.Remove("CamFontsize")
            kemyConfiguration.Remove("CamFontStyle")
            kemyConfiguration.Remove("CamFontColor")
            kemyConfiguration.Add("CamFontName", dFont.FontFamily.Name.ToString)
            kemyConfiguration.Add("CamFontsize", dFont.Size.ToString)
            kemyConfiguration.Add("CamFontStyle", dFont.Style)
            kemyConfiguration.Add("CamFontColor", gCamFontColor)
            ' Modified mode writes only the changed settings. RefreshSection then makes
            ' ConfigurationManager reread appSettings from disk instead of returning its cached
            ' copy.
            MyConfiguration.Save(System.Configuration.ConfigurationSaveMode.Modified)
            System.Configuration.ConfigurationManager.RefreshSection("appSettings")
            My.Settings.Reload()
            frmMain.InitStart()
            Select Case gLanguageMode
                Case "CHT" : MsgBox("儲存成功!!", MsgBoxStyle.Information, "訊息提示")
                Case "CHS" : MsgBox("保存成功!!", MsgBoxStyle.Information, "信息提示")
                Case "EN" : MsgBox("Save Complete!!", MsgBoxStyle.Information, "Message")
            End Select
        Catch ex As Exception
            Select Case gLanguageMode
                Case "CHT" : MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation, "訊息提示")
                Case "CHS" : MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation, "信息提示")
                Case "EN" : MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation, "Message")
            End Select
        End Try
    End Sub

    Private Sub ToolStripButton4_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton4.Click
        Dim tStr As String = ""
        Try
            If gShowTime Then tStr = Now.ToString("yyyy/MM/dd HH:mm:ss") & " "
            If gShowParkName Then tStr = tStr & gParkName
            ' The file name has one-second resolution, so two test shots within the same second
            ' write to the same file.
            CapPhoto(tStr, "Photography Test", Now.ToString("yyyyMMdd_HHmmss"))
        Catch ex As Exception
        End Try
    End Sub

End Class
