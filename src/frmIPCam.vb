' Shows up to six IP camera feeds, each loaded in its own WebBrowser, copies the first image of
' each page through the clipboard into a matching PictureBox, and saves that picture as a JPEG in
' the PhotoIn folder under the startup path on request. Timer3 drives the reloads: it navigates
' every enabled camera at once, then waits until camera 1's DocumentCompleted clears
' gIsGetWebPhoto or a tick-count timeout runs out. Each DocumentCompleted handler fills its
' PictureBox automatically only the first time it fires. After that, CreateCarInPhoto and
' CreateCarInPhoto2 to 6 refresh the PictureBox and save it, with Timers 2 and 4 to 8 as one-shot
' lockouts against repeat saves. Load turns off navigation sounds and starts Timer1, and
' FormClosed puts the Explorer sound setting back.
Imports System.Runtime.InteropServices


Public Class frmIPCam

    ''' <summary>
    ''' Raised by each Timer1 tick and lowered by StartGetPhoto after every navigation it starts.
    ''' </summary>
    Private IsProcess As Boolean
    ''' <summary>
    ''' Thread handle that FormClosing aborts after clearing IsConti.
    ''' </summary>
    Private GetPhotoThread As Threading.Thread
    Public gCaptureNow As Boolean = False
    Public gCaptureNow1 As Boolean = False
    Public gCaptureNow2 As Boolean = False
    Public gCaptureNow3 As Boolean = False
    Private gAnsyNow As Boolean = False
    Private gAnsyNow1 As Boolean = False
    Private gAnsyNow2 As Boolean = False
    Private gAnsyNow3 As Boolean = False
    Private RealTimeImage1 As Image
    Private RealTimeImage2 As Image
    Private RealTimeImage3 As Image
    Private RealTimeImage4 As Image
    Private sCarSN(3) As String
    Private gNeedShowPIC As Boolean = False
    Private gForceStop As Boolean = False
    Private gFrameCount(3) As Long
    Private gTempFrameCount(3) As Long
    Private gWebErrorCount(3) As Integer
    Private bitmap As Bitmap
    Private bitmap_Temp As Bitmap
    ''' <summary>
    ''' Loop condition of StartGetPhoto; FormClosing sets it False so the loop ends at its next
    ''' check.
    ''' </summary>
    Private IsConti As Boolean = True
    ''' <summary>
    ''' True while a camera 1 navigation is pending. Timer3 and StartGetPhoto set it and wait on it,
    ''' and WebBrowser1_DocumentCompleted or a timeout clears it.
    ''' </summary>
    Private gIsGetWebPhoto As Boolean = False
    ''' <summary>
    ''' Counterparts for cameras 2 to 6, each cleared in its own browser's DocumentCompleted
    ''' handler.
    ''' </summary>
    Private gIsGetWebPhoto2 As Boolean = False
    Private gIsGetWebPhoto3 As Boolean = False
    Private gIsGetWebPhoto4 As Boolean = False
    Private gIsGetWebPhoto5 As Boolean = False
    Private gIsGetWebPhoto6 As Boolean = False
    ''' <summary>
    ''' Wait counter shared by Timer3, one step per tick with a timeout past 5, and StartGetPhoto,
    ''' one step per 100 ms with a timeout at 20; both reset it before navigating.
    ''' </summary>
    Private WaitSecond As Integer = 0
    ''' <summary>
    ''' Nothing here means Load never reached the registry read, and FormClosed then writes nothing
    ''' back; once read, the If in Load turns a missing value into an empty string.
    ''' </summary>
    Private gOldNavSound As Object = Nothing
    ''' <summary>
    ''' Parameterless delegates that let UpdateUIPic to UpdateUIPic6 re-invoke themselves on the UI
    ''' thread through Control.Invoke.
    ''' </summary>
    Private Delegate Sub UpdateUIPicCallBack()
    Private Delegate Sub UpdateUIPic2CallBack()
    Private Delegate Sub UpdateUIPic3CallBack()
    Private Delegate Sub UpdateUIPic4CallBack()
    Private Delegate Sub UpdateUIPic5CallBack()
    Private Delegate Sub UpdateUIPic6CallBack()
    ''' <summary>
    ''' One flag per camera, True until that browser's first DocumentCompleted, the only completion
    ''' that fills the PictureBox automatically.
    ''' </summary>
    Private gIsFirstChapter As Boolean = True
    Private gIsFirstChapter2 As Boolean = True
    Private gIsFirstChapter3 As Boolean = True
    Private gIsFirstChapter4 As Boolean = True
    Private gIsFirstChapter5 As Boolean = True
    Private gIsFirstChapter6 As Boolean = True

    ''' <summary>
    ''' urlmon.dll call that switches an Internet feature on or off for WebBrowser controls; Load
    ''' passes the two constants below.
    ''' </summary>
    Public Declare Function CoInternetSetFeatureEnabled Lib "urlmon.dll" (ByVal FeatureEntry As Integer, _
     <MarshalAs(UnmanagedType.U4)> ByVal dwFlags As Integer, ByVal fEnable As Boolean) As Integer
    ''' <summary>
    ''' Feature number for navigation sounds and the flag that applies the change to the whole
    ''' process, as taken by CoInternetSetFeatureEnabled.
    ''' </summary>
    Private Const DISABLE_SOUNDS As Integer = 21
    Private Const SET_FEATURE_ON_PROCESS As Integer = 2

    ''' <summary>
    ''' Any exception raised while the designer code builds the controls is swallowed, so
    ''' construction always returns.
    ''' </summary>
    Public Sub New()
        Try
            InitializeComponent()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Runs every gIPCamFrameRate(0) milliseconds, set in Load, and raises IsProcess again after
    ''' StartGetPhoto has lowered it.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try


            If IsProcess = False Then
                IsProcess = True
            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Fires when UpdateUIPic changes PictureBox1's height or width; UpdateUIPic then sets the
    ''' form's final size itself, replacing the 30 and 70 pixel margins applied here.
    ''' </summary>
    Private Sub PictureBox1_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.SizeChanged
        Try
            Me.Width = PictureBox1.Width + 30
            Me.Height = PictureBox1.Height + 70

        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmIPCam_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try

            ' This puts back the navigation sound value that Load read before setting it to "NULL".
            If gOldNavSound IsNot Nothing Then
                Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\\AppEvents\\Schemes\\Apps\\Explorer\\Navigating\\.Current", "", gOldNavSound)
            End If
        Catch ex As Exception

        End Try
        ' Dispose sits in its own Try so a registry failure above cannot skip it.
        Try

            Me.Dispose()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub frmIPCam_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try

            ' Clearing IsConti first lets the StartGetPhoto loop stop at its next check; the 2
            ' second sleep blocks the UI thread while that happens, and the abort follows.
            IsConti = False
            Threading.Thread.Sleep(2000)
            ' Any exception from the abort is swallowed, so the form goes on closing.
            GetPhotoThread.Abort()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub frmIPCam_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try

            ' Turns off the click sound that WebBrowser controls play on each navigation, for this
            ' process only.
            Dim Retval As Integer = CoInternetSetFeatureEnabled(DISABLE_SOUNDS, SET_FEATURE_ON_PROCESS, True)
        Catch ex As Exception

        End Try
        Try

            ' This silences Explorer's navigation sound for the whole user, not just this program.
            ' FormClosed writes the earlier value back, so the setting stays silenced if the process
            ' ends without closing the form.
            gOldNavSound = If(Microsoft.Win32.Registry.GetValue("HKEY_CURRENT_USER\\AppEvents\\Schemes\\Apps\\Explorer\\Navigating\\.Current", "", ""), "")
            Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\\AppEvents\\Schemes\\Apps\\Explorer\\Navigating\\.Current", "", "NULL")
        Catch ex As Exception

        End Try

        Try
            ' The first camera's frame-rate setting becomes Timer1's interval, which the Timer
            ' control reads as milliseconds.
            Timer1.Interval = gIPCamFrameRate(0)
            Timer1.Enabled = True
        Catch ex As Exception

        End Try


    End Sub
    ''' <summary>
    ''' Refreshes PictureBox1 from camera 1's page, then saves it as a JPEG named
    ''' TempInRecordTimeFileName in StartupPath\PhotoIn. It returns an empty string when Timer2 is
    ''' still running from an earlier save, and the name otherwise. Timer2 blocks further saves
    ''' until its own tick disables it.
    ''' </summary>
    Public Function CreateCarInPhoto(ByVal TempInRecordTimeFileName As String) As String
        Dim FileNameTemp As String = ""
        Try

            ' UpdateUIPic swallows its own failures, so after a failed copy PictureBox1 keeps its
            ' previous picture, and that picture is what gets saved.
            UpdateUIPic()
        Catch ex As Exception

        End Try
        Try
            'JPG
            If Timer2.Enabled = False Then
                Timer2.Enabled = True
                FileNameTemp = TempInRecordTimeFileName
                ' The name is assigned before Save, so the catch still returns it when Save
                ' throws; a non-empty result does not confirm that the file exists.
                PictureBox1.Image.Save(Application.StartupPath & "\PhotoIn\" & FileNameTemp, Imaging.ImageFormat.Jpeg)

            End If
            Return FileNameTemp
        Catch ex As Exception
            Return FileNameTemp
        End Try
    End Function

    ''' <summary>
    ''' Same steps as CreateCarInPhoto for camera 2, with Timer4 as the lockout and PictureBox2 as
    ''' the source.
    ''' </summary>
    Public Function CreateCarInPhoto2(ByVal TempInRecordTimeFileName As String) As String
        Dim FileNameTemp As String = ""
        Try

            UpdateUIPic2()
        Catch ex As Exception

        End Try
        Try
            'JPG
            If Timer4.Enabled = False Then
                Timer4.Enabled = True
                FileNameTemp = TempInRecordTimeFileName
                PictureBox2.Image.Save(Application.StartupPath & "\PhotoIn\" & FileNameTemp, Imaging.ImageFormat.Jpeg)

            End If
            Return FileNameTemp
        Catch ex As Exception
            Return FileNameTemp
        End Try
    End Function

    ''' <summary>
    ''' Same steps as CreateCarInPhoto for camera 3, with Timer5 as the lockout and PictureBox3 as
    ''' the source.
    ''' </summary>
    Public Function CreateCarInPhoto3(ByVal TempInRecordTimeFileName As String) As String
        Dim FileNameTemp As String = ""
        Try

            UpdateUIPic3()
        Catch ex As Exception

        End Try
        Try
            'JPG
            If Timer5.Enabled = False Then
                Timer5.Enabled = True
                FileNameTemp = TempInRecordTimeFileName
                PictureBox3.Image.Save(Application.StartupPath & "\PhotoIn\" & FileNameTemp, Imaging.ImageFormat.Jpeg)

            End If
            Return FileNameTemp
        Catch ex As Exception
            Return FileNameTemp
        End Try
    End Function

    ''' <summary>
    ''' Same steps as CreateCarInPhoto for camera 4, with Timer6 as the lockout and PictureBox4 as
    ''' the source.
    ''' </summary>
    Public Function CreateCarInPhoto4(ByVal TempInRecordTimeFileName As String) As String
        Dim FileNameTemp As String = ""
        Try

            UpdateUIPic4()
        Catch ex As Exception

        End Try
        Try
            'JPG
            If Timer6.Enabled = False Then
                Timer6.Enabled = True
                FileNameTemp = TempInRecordTimeFileName
                PictureBox4.Image.Save(Application.StartupPath & "\PhotoIn\" & FileNameTemp, Imaging.ImageFormat.Jpeg)

            End If
            Return FileNameTemp
        Catch ex As Exception
            ' Unlike the other five save routines, this one shows the exception message in a
            ' message box before returning.
            MsgBox(ex.Message.ToString)
            Return FileNameTemp
        End Try
    End Function
    ''' <summary>
    ''' Same steps as CreateCarInPhoto for camera 5, with Timer7 as the lockout and PictureBox5 as
    ''' the source.
    ''' </summary>
    Public Function CreateCarInPhoto5(ByVal TempInRecordTimeFileName As String) As String
        Dim FileNameTemp As String = ""
        Try

            UpdateUIPic5()
        Catch ex As Exception

        End Try
        Try
            'JPG
            If Timer7.Enabled = False Then
                Timer7.Enabled = True
                FileNameTemp = TempInRecordTimeFileName
                PictureBox5.Image.Save(Application.StartupPath & "\PhotoIn\" & FileNameTemp, Imaging.ImageFormat.Jpeg)

            End If
            Return FileNameTemp
        Catch ex As Exception

            Return FileNameTemp
        End Try
    End Function
    ''' <summary>
    ''' Same steps as CreateCarInPhoto for camera 6, with Timer8 as the lockout and PictureBox6 as
    ''' the source.
    ''' </summary>
    Public Function CreateCarInPhoto6(ByVal TempInRecordTimeFileName As String) As String
        Dim FileNameTemp As String = ""
        Try

            UpdateUIPic6()
        Catch ex As Exception

        End Try
        Try
            'JPG
            If Timer8.Enabled = False Then
                Timer8.Enabled = True
                FileNameTemp = TempInRecordTimeFileName
                PictureBox6.Image.Save(Application.StartupPath & "\PhotoIn\" & FileNameTemp, Imaging.ImageFormat.Jpeg)

            End If
            Return FileNameTemp
        Catch ex As Exception

            Return FileNameTemp
        End Try
    End Function
    ''' <summary>
    ''' Reloads camera 1 until IsConti goes False. Each pass navigates, waits up to 20 × 100 ms = 2
    ''' seconds for DocumentCompleted to clear gIsGetWebPhoto, then pauses 1 second, so a pass lasts
    ''' between about 1.1 and 3 seconds.
    ''' </summary>
    Private Sub StartGetPhoto()
        Try
            While IsConti = True
                Try
                    WaitSecond = 0
                    gIsGetWebPhoto = True
                    WebBrowser1.Navigate(gIPCamURL(0))

                Finally
                    ' The wait sits in Finally, so it still runs when Navigate throws, and a
                    ' failing camera is not retried in a tight loop.
                    IsProcess = False
                    Do
                        WaitSecond += 1
                        Threading.Thread.Sleep(100)
                    Loop Until (WaitSecond >= 20) Or (gIsGetWebPhoto = False)
                    Threading.Thread.Sleep(1000)


                End Try

            End While
        Catch ex As Exception

        End Try

    End Sub
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
    End Sub

    ''' <summary>
    ''' One-shot lockout for CreateCarInPhoto; disabling Timer2 on its first tick allows the next
    ''' save.
    ''' </summary>
    Private Sub Timer2_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Timer2.Enabled = False
    End Sub

    ''' <summary>
    ''' Fills PictureBox1 only on the first completed page; later completions just clear the pending
    ''' flag, so PictureBox1 then changes only when CreateCarInPhoto runs.
    ''' </summary>
    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        Try
            Try
                If gIsFirstChapter Then
                    gIsFirstChapter = False

                    UpdateUIPic()
                End If
            Catch ex As Exception

            End Try

        Finally
            ' Runs even when the copy fails, and ends the wait in Timer3 or StartGetPhoto so the
            ' next navigation can start.
            gIsGetWebPhoto = False
        End Try

    End Sub

    Private Sub WebBrowser1_Navigating(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserNavigatingEventArgs) Handles WebBrowser1.Navigating
        ' Puts the cursor back to the default arrow each time a navigation starts.
        System.Windows.Forms.Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Same as the camera 1 handler for WebBrowser2 and PictureBox2; Timer3 does not wait on
    ''' gIsGetWebPhoto2.
    ''' </summary>
    Private Sub WebBrowser2_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser2.DocumentCompleted
        Try
            Try
                If gIsFirstChapter2 Then
                    gIsFirstChapter2 = False

                    UpdateUIPic2()
                End If
            Catch ex As Exception

            End Try

        Finally
            gIsGetWebPhoto2 = False
        End Try
    End Sub

    ''' <summary>
    ''' Same as the camera 1 handler for WebBrowser3 and PictureBox3.
    ''' </summary>
    Private Sub WebBrowser3_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser3.DocumentCompleted
        Try
            Try
                If gIsFirstChapter3 Then
                    gIsFirstChapter3 = False

                    UpdateUIPic3()
                End If
            Catch ex As Exception

            End Try

        Finally
            gIsGetWebPhoto3 = False
        End Try
    End Sub

    ''' <summary>
    ''' Same as the camera 1 handler for WebBrowser4 and PictureBox4.
    ''' </summary>
    Private Sub WebBrowser4_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser4.DocumentCompleted
        Try
            Try
                If gIsFirstChapter4 Then
                    gIsFirstChapter4 = False

                    UpdateUIPic4()
                End If
            Catch ex As Exception

            End Try

        Finally
            gIsGetWebPhoto4 = False
        End Try
    End Sub
    ''' <summary>
    ''' Same as the camera 1 handler for WebBrowser5 and PictureBox5.
    ''' </summary>
    Private Sub WebBrowser5_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser5.DocumentCompleted
        Try
            Try
                If gIsFirstChapter5 Then
                    gIsFirstChapter5 = False

                    UpdateUIPic5()
                End If
            Catch ex As Exception

            End Try

        Finally
            gIsGetWebPhoto5 = False
        End Try
    End Sub
    ''' <summary>
    ''' Same as the camera 1 handler for WebBrowser6 and PictureBox6.
    ''' </summary>
    Private Sub WebBrowser6_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser6.DocumentCompleted
        Try
            Try
                If gIsFirstChapter6 Then
                    gIsFirstChapter6 = False

                    UpdateUIPic6()
                End If
            Catch ex As Exception

            End Try

        Finally
            gIsGetWebPhoto6 = False
        End Try
    End Sub

    ''' <summary>
    ''' Safe to call from any thread: off the UI thread it re-enters itself through Invoke and
    ''' blocks until done, because the browser DOM, the clipboard and the controls are used on the
    ''' UI thread.
    ''' </summary>
    Private Sub UpdateUIPic()
        Try
            If Me.InvokeRequired Then
                Dim Updatepostcallback As New UpdateUIPicCallBack(AddressOf UpdateUIPic)
                Invoke(Updatepostcallback)
            Else
                ' Puts the page's first image in an IE control range and runs Copy on it, which
                ' places the image on the system clipboard in place of whatever was there.
                With WebBrowser1.Document.DomDocument.Body.createControlRange                  'Give me the coordinates of the control
                    ' A page without images makes Images(0) throw; the catch swallows it and
                    ' nothing on screen changes.
                    .add(WebBrowser1.Document.Images(0).DomElement)                                            'adds the control to the control range
                    .execCommand("Copy")                                                       'modify the html = copy the image to the clipboard
                End With
                ' GetImage returns Nothing when no image reached the clipboard; the next line then
                ' throws, and PictureBox1 stays as it was.
                Dim ClipImage As Image = Clipboard.GetImage
                PictureBox1.Height = ClipImage.Height
                PictureBox1.Width = ClipImage.Width
                ReplaceImage(PictureBox1, ClipImage)

                ' Example: with the browser at 0,0 and a 640×480 image, the browser becomes
                ' 650×490, PictureBox1 moves to Left 655 and Top 10, and the form becomes
                ' 655+640+30 = 1325 wide and 10+480+60 = 550 tall.
                WebBrowser1.Width = PictureBox1.Image.Width + 10
                WebBrowser1.Height = PictureBox1.Image.Height + 10
                PictureBox1.Left = WebBrowser1.Location.X + WebBrowser1.Width + 5
                PictureBox1.Top = WebBrowser1.Location.Y + 10

                ' Only camera 1's routine resizes the form, so the form is sized around
                ' PictureBox1 alone.
                Me.Width = PictureBox1.Left + PictureBox1.Width + 30
                Me.Height = PictureBox1.Top + PictureBox1.Height + 60

            End If
        Catch ex As Exception

        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Same copy and layout as UpdateUIPic, applied to WebBrowser2 and PictureBox2, without
    ''' resizing the form.
    ''' </summary>
    Private Sub UpdateUIPic2()
        Try
            If Me.InvokeRequired Then
                Dim Updatepostcallback As New UpdateUIPic2CallBack(AddressOf UpdateUIPic2)
                Invoke(Updatepostcallback)
            Else
                With WebBrowser2.Document.DomDocument.Body.createControlRange                  'Give me the coordinates of the control
                    .add(WebBrowser2.Document.Images(0).DomElement)                                            'adds the control to the control range
                    .execCommand("Copy")                                                       'modify the html = copy the image to the clipboard
                End With
                Dim ClipImage As Image = Clipboard.GetImage
                PictureBox2.Height = ClipImage.Height
                PictureBox2.Width = ClipImage.Width
                ReplaceImage(PictureBox2, ClipImage)

                WebBrowser2.Width = PictureBox2.Image.Width + 10
                WebBrowser2.Height = PictureBox2.Image.Height + 10
                PictureBox2.Left = WebBrowser2.Location.X + WebBrowser2.Width + 5
                PictureBox2.Top = WebBrowser2.Location.Y + 10

            End If
        Catch ex As Exception

        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Same copy and layout as UpdateUIPic, applied to WebBrowser3 and PictureBox3, without
    ''' resizing the form.
    ''' </summary>
    Private Sub UpdateUIPic3()
        Try
            If Me.InvokeRequired Then
                Dim Updatepostcallback As New UpdateUIPic3CallBack(AddressOf UpdateUIPic3)
                Invoke(Updatepostcallback)
            Else
                With WebBrowser3.Document.DomDocument.Body.createControlRange                  'Give me the coordinates of the control
                    .add(WebBrowser3.Document.Images(0).DomElement)                                            'adds the control to the control range
                    .execCommand("Copy")                                                       'modify the html = copy the image to the clipboard
                End With
                Dim ClipImage As Image = Clipboard.GetImage
                PictureBox3.Height = ClipImage.Height
                PictureBox3.Width = ClipImage.Width
                ReplaceImage(PictureBox3, ClipImage)

                WebBrowser3.Width = PictureBox3.Image.Width + 10
                WebBrowser3.Height = PictureBox3.Image.Height + 10
                PictureBox3.Left = WebBrowser3.Location.X + WebBrowser3.Width + 5
                PictureBox3.Top = WebBrowser3.Location.Y + 10

            End If
        Catch ex As Exception

        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Same copy and layout as UpdateUIPic, applied to WebBrowser4 and PictureBox4, without
    ''' resizing the form.
    ''' </summary>
    Private Sub UpdateUIPic4()
        Try
            If Me.InvokeRequired Then
                Dim Updatepostcallback As New UpdateUIPic4CallBack(AddressOf UpdateUIPic4)
                Invoke(Updatepostcallback)
            Else
                With WebBrowser4.Document.DomDocument.Body.createControlRange                  'Give me the coordinates of the control
                    .add(WebBrowser4.Document.Images(0).DomElement)                                            'adds the control to the control range
                    .execCommand("Copy")                                                       'modify the html = copy the image to the clipboard
                End With
                Dim ClipImage As Image = Clipboard.GetImage
                PictureBox4.Height = ClipImage.Height
                PictureBox4.Width = ClipImage.Width
                ReplaceImage(PictureBox4, ClipImage)

                WebBrowser4.Width = PictureBox4.Image.Width + 10
                WebBrowser4.Height = PictureBox4.Image.Height + 10
                PictureBox4.Left = WebBrowser4.Location.X + WebBrowser4.Width + 5
                PictureBox4.Top = WebBrowser4.Location.Y + 10

            End If
        Catch ex As Exception

        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Same copy and layout as UpdateUIPic, applied to WebBrowser5 and PictureBox5, without
    ''' resizing the form.
    ''' </summary>
    Private Sub UpdateUIPic5()
        Try
            If Me.InvokeRequired Then
                Dim Updatepostcallback As New UpdateUIPic5CallBack(AddressOf UpdateUIPic5)
                Invoke(Updatepostcallback)
            Else
                With WebBrowser5.Document.DomDocument.Body.createControlRange                  'Give me the coordinates of the control
                    .add(WebBrowser5.Document.Images(0).DomElement)                                            'adds the control to the control range
                    .execCommand("Copy")                                                       'modify the html = copy the image to the clipboard
                End With
                Dim ClipImage As Image = Clipboard.GetImage
                PictureBox5.Height = ClipImage.Height
                PictureBox5.Width = ClipImage.Width
                ReplaceImage(PictureBox5, ClipImage)

                WebBrowser5.Width = PictureBox5.Image.Width + 10
                WebBrowser5.Height = PictureBox5.Image.Height + 10
                PictureBox5.Left = WebBrowser5.Location.X + WebBrowser5.Width + 5
                PictureBox5.Top = WebBrowser5.Location.Y + 10

            End If
        Catch ex As Exception

        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Manual save for camera 1 when it is enabled. The name is DVR1_, the local time to the second
    ''' as yyyyMMdd_HHmmss, then .jpg, so two saves in one second would share a name. The name is
    ''' also kept in the shared gInRecordTimeFileName.
    ''' </summary>
    Private Sub 入口1ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 入口1ToolStripMenuItem.Click
        If gEnPhotoIPCam(0) Then
            gInRecordTimeFileName = "DVR1_" & Now.ToString("yyyyMMdd_HHmmss") & ".jpg"
            CreateCarInPhoto(gInRecordTimeFileName)
        End If

    End Sub

    ''' <summary>
    ''' One-shot lockouts for CreateCarInPhoto2 to 6: Timers 4 to 8 each turn themselves off on
    ''' their first tick, which allows their camera's next save.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4.Tick
        Timer4.Enabled = False
    End Sub

    Private Sub Timer5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5.Tick
        Timer5.Enabled = False
    End Sub

    Private Sub Timer6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer6.Tick
        Timer6.Enabled = False
    End Sub

    Private Sub Timer7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer7.Tick
        Timer7.Enabled = False
    End Sub

    Private Sub Timer8_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer8.Tick
        Timer8.Enabled = False
    End Sub

    ''' <summary>
    ''' Same as the first entry's handler for camera 2, with the DVR2_ prefix and CreateCarInPhoto2.
    ''' </summary>
    Private Sub 入口2ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 入口2ToolStripMenuItem.Click
        If gEnPhotoIPCam(1) Then
            gInRecordTimeFileName = "DVR2_" & Now.ToString("yyyyMMdd_HHmmss") & ".jpg"
            CreateCarInPhoto2(gInRecordTimeFileName)
        End If
    End Sub

    ''' <summary>
    ''' Same as the first entry's handler for camera 3, with the DVR3_ prefix and CreateCarInPhoto3.
    ''' </summary>
    Private Sub 入口3ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 入口3ToolStripMenuItem.Click
        If gEnPhotoIPCam(2) Then
            gInRecordTimeFileName = "DVR3_" & Now.ToString("yyyyMMdd_HHmmss") & ".jpg"
            CreateCarInPhoto3(gInRecordTimeFileName)
        End If
    End Sub

    ''' <summary>
    ''' Same as the first entry's handler for camera 4, with the DVR4_ prefix and CreateCarInPhoto4.
    ''' </summary>
    Private Sub 入口4ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 入口4ToolStripMenuItem.Click
        If gEnPhotoIPCam(3) Then
            gInRecordTimeFileName = "DVR4_" & Now.ToString("yyyyMMdd_HHmmss") & ".jpg"
            CreateCarInPhoto4(gInRecordTimeFileName)
        End If
    End Sub

    ''' <summary>
    ''' Same as the first entry's handler for camera 5, with the DVR5_ prefix and CreateCarInPhoto5.
    ''' </summary>
    Private Sub 入口5ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 入口5ToolStripMenuItem.Click
        If gEnPhotoIPCam(4) Then
            gInRecordTimeFileName = "DVR5_" & Now.ToString("yyyyMMdd_HHmmss") & ".jpg"
            CreateCarInPhoto5(gInRecordTimeFileName)
        End If
    End Sub

    ''' <summary>
    ''' Same as the first entry's handler for camera 6, with the DVR6_ prefix and CreateCarInPhoto6.
    ''' </summary>
    Private Sub 入口6ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 入口6ToolStripMenuItem.Click
        If gEnPhotoIPCam(5) Then
            gInRecordTimeFileName = "DVR6_" & Now.ToString("yyyyMMdd_HHmmss") & ".jpg"
            CreateCarInPhoto6(gInRecordTimeFileName)
        End If
    End Sub

    ''' <summary>
    ''' Same copy and layout as UpdateUIPic, applied to WebBrowser6 and PictureBox6, without
    ''' resizing the form.
    ''' </summary>
    Private Sub UpdateUIPic6()
        Try
            If Me.InvokeRequired Then
                Dim Updatepostcallback As New UpdateUIPic6CallBack(AddressOf UpdateUIPic6)
                Invoke(Updatepostcallback)
            Else
                With WebBrowser6.Document.DomDocument.Body.createControlRange                  'Give me the coordinates of the control
                    .add(WebBrowser6.Document.Images(0).DomElement)                                            'adds the control to the control range
                    .execCommand("Copy")                                                       'modify the html = copy the image to the clipboard
                End With
                Dim ClipImage As Image = Clipboard.GetImage
                PictureBox6.Height = ClipImage.Height
                PictureBox6.Width = ClipImage.Width
                ReplaceImage(PictureBox6, ClipImage)

                WebBrowser6.Width = PictureBox6.Image.Width + 10
                WebBrowser6.Height = PictureBox6.Image.Height + 10
                PictureBox6.Left = WebBrowser6.Location.X + WebBrowser6.Width + 5
                PictureBox6.Top = WebBrowser6.Location.Y + 10

            End If
        Catch ex As Exception

        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Trace: one tick navigates and sets the flag, and the next six ticks raise WaitSecond to 6
    ''' unless DocumentCompleted clears the flag first. On the seventh tick 6 &gt; 5 resets the
    ''' count, clears the flag and navigates again in that same tick.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick

        Try
            ' WaitSecond counts ticks spent waiting on camera 1. It is only reset here once it
            ' passes 5. That timeout also clears the pending flag, so the next tick navigates again.
            If WaitSecond > 5 Then
                WaitSecond = 0
                gIsGetWebPhoto = False
            End If
            ' Apart from the timeout, only WebBrowser1_DocumentCompleted clears gIsGetWebPhoto, so
            ' all six cameras reload together after camera 1's page has finished. With camera 1
            ' disabled the flag is not set. A disabled camera is never
            ' navigated and keeps whatever page it last showed.
            If gIsGetWebPhoto = False Then
                gIsGetWebPhoto = gEnPhotoIPCam(0)


                ' gEnPhotoIPCam and gIPCamURL are indexed 0 to 5 for WebBrowser1 to WebBrowser6.
                If gEnPhotoIPCam(0) Then
                    WebBrowser1.Navigate(gIPCamURL(0))
                End If
                If gEnPhotoIPCam(1) Then
                    WebBrowser2.Navigate(gIPCamURL(1))
                End If
                If gEnPhotoIPCam(2) Then
                    WebBrowser3.Navigate(gIPCamURL(2))
                End If
                If gEnPhotoIPCam(3) Then
                    WebBrowser4.Navigate(gIPCamURL(3))
                End If
                If gEnPhotoIPCam(4) Then
                    WebBrowser5.Navigate(gIPCamURL(4))
                End If
                If gEnPhotoIPCam(5) Then
                    WebBrowser6.Navigate(gIPCamURL(5))
                End If
            Else
                ' One tick of waiting, so the timeout lasts six Timer3 intervals.
                WaitSecond += 1
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
