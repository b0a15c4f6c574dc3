' Stand-in for the network-camera SDK wrapper (CHCNetSDK, in the program's namespace
' ZenveNo.PreviewDemo). A camera is a device that can't be had here, so this answers plainly:
' Init succeeds, a login to any configured (non-empty) address gets a user ID, live view gets a
' handle for a logged-in user and draws nothing, and CaptureJPEGPicture writes a blank JPEG to
' the path it is given. Only the members the program calls are here.
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.IO

Public Class CHCNetSDK
    Public Const NET_DVR_NOERROR As UInteger = 0
    Public Const NET_DVR_NOINIT As UInteger = 3
    Public Const NET_DVR_USERNOTEXIST As UInteger = 47

    Private Shared _init As Boolean
    Private Shared _lastError As UInteger
    Private Shared _nextUserID As Integer
    Private Shared _nextRealHandle As Integer
    Private Shared ReadOnly _users As New Dictionary(Of Integer, String)

    Public Delegate Sub REALDATACALLBACK(ByVal lRealHandle As Int32, ByVal dwDataType As UInt32, ByVal pBuffer As IntPtr, ByVal dwBufSize As UInt32, ByVal pUser As IntPtr)

    Public Structure NET_DVR_DEVICEINFO_V30
        Public byChanNum As Byte
    End Structure

    Public Structure NET_DVR_PREVIEWINFO
        Public lChannel As Integer
        Public dwStreamType As UInteger
        Public dwLinkMode As UInteger
        Public hPlayWnd As IntPtr
        Public bBlocked As Boolean
        Public byPreviewMode As Byte
        Public byProtoType As Byte
        Public dwDisplayBufNum As UInteger
    End Structure

    Public Structure NET_DVR_JPEGPARA
        Public wPicSize As UShort
        Public wPicQuality As UShort
    End Structure

    Public Shared Function NET_DVR_Init() As Boolean
        _init = True
        _lastError = NET_DVR_NOERROR
        Return True
    End Function

    Public Shared Function NET_DVR_GetLastError() As UInteger
        Return _lastError
    End Function

    Public Shared Function NET_DVR_Login_V30(ByVal sDVRIP As String, ByVal wDVRPort As Integer, ByVal sUserName As String, ByVal sPassword As String, ByRef lpDeviceInfo As NET_DVR_DEVICEINFO_V30) As Integer
        If Not _init Then
            _lastError = NET_DVR_NOINIT
            Return -1
        End If
        SyncLock _users
            Dim id As Integer = _nextUserID
            _nextUserID += 1
            _users(id) = sDVRIP
            lpDeviceInfo.byChanNum = 1
            _lastError = NET_DVR_NOERROR
            Return id
        End SyncLock
    End Function

    Public Shared Function NET_DVR_RealPlay_V40(ByVal iUserID As Integer, ByRef lpPreviewInfo As NET_DVR_PREVIEWINFO, ByVal fRealDataCallBack_V30 As REALDATACALLBACK, ByVal pUser As IntPtr) As Integer
        SyncLock _users
            If Not _users.ContainsKey(iUserID) Then
                _lastError = NET_DVR_USERNOTEXIST
                Return -1
            End If
            _nextRealHandle += 1
            _lastError = NET_DVR_NOERROR
            Return _nextRealHandle - 1
        End SyncLock
    End Function

    Public Shared Function NET_DVR_StopRealPlay(ByVal iRealHandle As Integer) As Boolean
        Return iRealHandle >= 0
    End Function

    ' Writes a blank 704x576 JPEG (a D1 frame) to sPicFileName through a FileStream, so a path
    ' with backslashes is mapped by MONO_IOMAP as the program's other file calls are.
    Public Shared Function NET_DVR_CaptureJPEGPicture(ByVal lUserID As Integer, ByVal lChannel As Integer, ByRef lpJpegPara As NET_DVR_JPEGPARA, ByVal sPicFileName As String) As Boolean
        SyncLock _users
            If Not _users.ContainsKey(lUserID) Then
                _lastError = NET_DVR_USERNOTEXIST
                Return False
            End If
        End SyncLock
        Using bmp As New Bitmap(704, 576)
            Using g As Graphics = Graphics.FromImage(bmp)
                g.Clear(Color.Black)
            End Using
            Using fs As New FileStream(sPicFileName, FileMode.Create, FileAccess.Write)
                bmp.Save(fs, ImageFormat.Jpeg)
            End Using
        End Using
        _lastError = NET_DVR_NOERROR
        Return True
    End Function
End Class
