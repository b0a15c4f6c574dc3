' Stand-in for Emgu CV 3.x (Emgu.CV.dll and Emgu.CV.UI.dll, the OpenCV wrapper) as the camera
' window (frm_EmguCV) uses it. A camera is a device that can't be had here, so this answers
' plainly: a Capture opened on a stream address raises ImageGrabbed with blank frames, a few a
' second, from its own grab thread between Start and Pause/Stop; Retrieve and QueryFrame give a
' blank frame of the stream's size; Mat.Save writes a blank image of that size; ImageBox is a
' PictureBox that shows a Mat. Only the members the program uses are here.
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.IO
Imports System.Threading
Imports System.Windows.Forms

Namespace Emgu.CV

    ' A video stream opened from a file name or URL, read on its own grab thread.
    Public Class Capture
        ' The size of the frames the stream delivers (D1/VGA, what a lane camera's substream gives).
        Friend Const FrameWidth As Integer = 640
        Friend Const FrameHeight As Integer = 480
        ' Pause between two grabs: five frames a second.
        Private Const GrabInterval As Integer = 200

        Private ReadOnly _fileName As String
        Private _grabbing As Boolean
        Private _grabbed As Boolean
        Private _grabThread As Thread

        ' Raised on the grab thread after each frame is grabbed; Retrieve then gives that frame.
        Public Event ImageGrabbed As EventHandler

        Public Sub New(ByVal fileName As String)
            If String.IsNullOrEmpty(fileName) Then Throw New ArgumentException("Unable to create capture from " & fileName)
            _fileName = fileName
        End Sub

        ' Starts (or resumes) grabbing; a call while grabbing changes nothing.
        Public Sub Start()
            SyncLock Me
                _grabbing = True
                If _grabThread Is Nothing OrElse Not _grabThread.IsAlive Then
                    _grabThread = New Thread(AddressOf Grab) With {.IsBackground = True, .Name = "Capture " & _fileName}
                    _grabThread.Start()
                End If
            End SyncLock
        End Sub

        Public Sub Pause()
            _grabbing = False
        End Sub

        Public Sub [Stop]()
            _grabbing = False
        End Sub

        ' Copies the last grabbed frame into image; False when nothing was grabbed yet.
        Public Function Retrieve(ByVal image As Mat, Optional ByVal channel As Integer = 0) As Boolean
            If Not _grabbed Then Return False
            image.Width = FrameWidth
            image.Height = FrameHeight
            Return True
        End Function

        ' Grabs and retrieves one frame.
        Public Function QueryFrame() As Mat
            _grabbed = True
            QueryFrame = New Mat
            Retrieve(QueryFrame)
        End Function

        Private Sub Grab()
            While _grabbing
                _grabbed = True
                RaiseEvent ImageGrabbed(Me, EventArgs.Empty)
                Thread.Sleep(GrabInterval)
            End While
        End Sub
    End Class

    ' An image matrix; a new one is empty (0 x 0) until a frame is retrieved into it.
    Public Class Mat
        Friend Width As Integer
        Friend Height As Integer

        ' Writes the matrix as an image file, its format from the extension (JPEG unless .png or
        ' .bmp), through a FileStream so that MONO_IOMAP maps a path written with backslashes.
        Public Sub Save(ByVal fileName As String)
            If Width = 0 OrElse Height = 0 Then Throw New InvalidOperationException("The matrix is empty: nothing to save to " & fileName)
            Dim format As ImageFormat = ImageFormat.Jpeg
            Select Case Path.GetExtension(fileName).ToLowerInvariant()
                Case ".png" : format = ImageFormat.Png
                Case ".bmp" : format = ImageFormat.Bmp
            End Select
            Using bmp As Bitmap = ToBitmap(1.0)
                Using fs As New FileStream(fileName, FileMode.Create, FileAccess.Write)
                    bmp.Save(fs, format)
                End Using
            End Using
        End Sub

        ' A copy of the matrix as an image of the given colour and depth types.
        Public Function ToImage(Of TColor As Structure, TDepth)() As Image(Of TColor, TDepth)
            Return New Image(Of TColor, TDepth)(Width, Height)
        End Function

        ' The frame drawn at the given scale: blank (black), as the stream's frames are.
        Friend Function ToBitmap(ByVal scale As Double) As Bitmap
            ToBitmap = New Bitmap(Math.Max(1, CInt(Width * scale)), Math.Max(1, CInt(Height * scale)))
            Using g As Graphics = Graphics.FromImage(ToBitmap)
                g.Clear(Color.Black)
            End Using
        End Function
    End Class

    ' An image with a colour type (e.g. Bgr) and a depth type (e.g. Byte) per channel.
    Public Class Image(Of TColor As Structure, TDepth)
        Friend ReadOnly Width As Integer
        Friend ReadOnly Height As Integer

        Friend Sub New(ByVal width As Integer, ByVal height As Integer)
            Me.Width = width
            Me.Height = height
        End Sub
    End Class

    Public NotInheritable Class CvInvoke
        ' Whether OpenCV may use an OpenCL device; there is none here, so it only keeps the choice.
        Public Shared Property UseOpenCL As Boolean
    End Class
End Namespace

Namespace Emgu.CV.[Structure]
    ' A colour in blue, green, red order: the colour type of a three-channel image.
    Public Structure Bgr
        Public Blue As Double
        Public Green As Double
        Public Red As Double
    End Structure
End Namespace

Namespace Emgu.CV.UI
    ' A PictureBox that shows a Mat at a zoom scale.
    Public Class ImageBox
        Inherits PictureBox

        Private _image As Mat
        Private _zoom As Double = 1.0

        ' The Mat shown. It may be set from a capture's grab thread: the picture is then changed
        ' on the box's own thread.
        Public Shadows Property Image As Mat
            Get
                Return _image
            End Get
            Set(ByVal value As Mat)
                _image = value
                ShowImage()
            End Set
        End Property

        ' Shows the image at zoom (1 = actual size). A PictureBox has no scroll position, so the
        ' point to keep fixed while zooming has nothing to act on.
        Public Sub SetZoomScale(ByVal zoomScale As Double, ByVal fixPoint As Point)
            _zoom = zoomScale
            ShowImage()
        End Sub

        Private Sub ShowImage()
            If InvokeRequired Then
                BeginInvoke(New MethodInvoker(AddressOf ShowImage))
                Return
            End If
            Dim shown As System.Drawing.Image = MyBase.Image
            If _image Is Nothing Then
                MyBase.Image = Nothing
            ElseIf shown Is Nothing OrElse shown.Width <> Math.Max(1, CInt(_image.Width * _zoom)) OrElse shown.Height <> Math.Max(1, CInt(_image.Height * _zoom)) Then
                MyBase.Image = _image.ToBitmap(_zoom)
            Else
                Return
            End If
            If shown IsNot Nothing Then shown.Dispose()
        End Sub
    End Class
End Namespace
