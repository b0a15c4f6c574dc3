' Maintains the UserInfo table in a Windows form and fills a user ID from a serial card reader.
' Rows are loaded into DataSet1 on load, edited through a binding source, grid and navigator, and
' written back by the table adapter. Adding or editing locks the navigator and grid and shows
' Button9 (cancel) and Button10 (save) until one of them is pressed; adding also starts Timer1 to
' write default values. Reading a card opens SerialPort1 and shows frmMsg modally while the
' DataReceived handler, on a worker thread, cleans the received text and hands it to the UI thread
' for UserIDTextBox.
Imports System.Threading
Imports System.IO.Ports
Public Class frmVIP
    ''' <summary>
    ''' Validate commits the control being edited, EndEdit pushes the current row into
    ''' DataSet1.UserInfo, and Update writes changed rows to the database; each step needs the one
    ''' before it to see the edit. Here and in every handler, messages are chosen by gLanguageMode,
    ''' and none is shown for a value other than CHT, CHS or EN.
    ''' </summary>
    Private Sub UserInfoBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserInfoBindingNavigatorSaveItem.Click
        Try
            Me.Validate()
            Me.UserInfoBindingSource.EndEdit()
            Me.UserInfoTableAdapter.Update(Me.DataSet1.UserInfo)
            Select Case gLanguageMode
                Case "CHT"
                    MsgBox("儲存成功!!", MsgBoxStyle.Information, "訊息提示")
                Case "CHS"
                    MsgBox("保存成功!!", MsgBoxStyle.Information, "信息提示")
                Case "EN"
                    MsgBox("Save Complete!!", MsgBoxStyle.Information, "Message")
            End Select
        Catch ex As Exception
            Select Case gLanguageMode
                Case "CHT"
                    MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation, "訊息提示")
                Case "CHS"
                    MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation, "信息提示")
                Case "EN"
                    MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation, "Message")
            End Select
        End Try
    End Sub

    Private Sub frmVIP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' A failed fill is only reported; the form still opens with whatever rows the table
            ' already holds.
            Me.UserInfoTableAdapter.Fill(Me.DataSet1.UserInfo)
        Catch ex As Exception
            Select Case gLanguageMode
                Case "CHT"
                    MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation, "訊息提示")
                Case "CHS"
                    MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation, "信息提示")
                Case "EN"
                    MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation, "Message")
            End Select
        End Try
    End Sub

    ''' <summary>
    ''' Enters add mode: the grid and navigator are locked so the new row can't be left until
    ''' Button10 or Button9 is pressed. The default values are written by Timer1's tick, not here.
    ''' </summary>
    Private Sub BindingNavigatorAddNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        Try
            Timer1.Enabled = True
            UserInfoBindingNavigator.Enabled = False
            UserInfoDataGridView.Enabled = False

            Button9.Visible = True
            Button10.Visible = True
        Catch ex As Exception
            Select Case gLanguageMode
                Case "CHT"
                    MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation, "訊息提示")
                Case "CHS"
                    MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation, "信息提示")
                Case "EN"
                    MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation, "Message")
            End Select
        End Try
    End Sub

    ''' <summary>
    ''' Saves like the navigator's save item but without a success message, then leaves edit mode.
    ''' If Update throws, the lines after it are skipped, so the grid and navigator stay locked and
    ''' the user can retry or cancel.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Try
            Me.Validate()
            Me.UserInfoBindingSource.EndEdit()
            Me.UserInfoTableAdapter.Update(Me.DataSet1.UserInfo)

            UserInfoBindingNavigator.Enabled = True
            UserInfoDataGridView.Enabled = True

            Button9.Visible = False
            Button10.Visible = False
        Catch ex As Exception
            Select Case gLanguageMode
                Case "CHT"
                    MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation, "訊息提示")
                Case "CHS"
                    MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation, "信息提示")
                Case "EN"
                    MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation, "Message")
            End Select
        End Try
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Try
            ' CancelEdit discards the pending changes of the current item, which for a row added
            ' through the binding source removes it; EndEdit then closes the edit before the form
            ' is unlocked.
            Me.UserInfoBindingSource.CancelEdit()
            Me.UserInfoBindingSource.EndEdit()

            UserInfoBindingNavigator.Enabled = True
            UserInfoDataGridView.Enabled = True

            Button9.Visible = False
            Button10.Visible = False
        Catch ex As Exception
            Select Case gLanguageMode
                Case "CHT"
                    MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation, "訊息提示")
                Case "CHS"
                    MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation, "信息提示")
                Case "EN"
                    MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation, "Message")
            End Select
        End Try
    End Sub

    ''' <summary>
    ''' Runs once per add: it writes defaults into the bound controls and disables Timer1 at the
    ''' end. If an earlier line throws, Timer1 stays enabled and the tick repeats.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            ' AllT1 is converted from the string once and written into all sixteen numbered
            ' DateTimePicker controls below.
            Dim AllT1 As Date = "#1901/01/01 00:00:00#"

            ' DateValue(Now) drops the time of day, so these four pickers get today's date at
            ' midnight.
            TenancyStartDateTimePicker.Value = DateValue(Now)
            TenancyEndDateTimePicker.Value = DateValue(Now)
            LastLogInDateTimePicker.Value = DateValue(Now)
            CheckDayDateTimePicker.Value = DateValue(Now)

            LogInCheckBox.Checked = False
            TenancyEnableCheckBox.Checked = False

            DateTimePicker1.Value = AllT1
            DateTimePicker2.Value = AllT1
            DateTimePicker3.Value = AllT1
            DateTimePicker4.Value = AllT1
            DateTimePicker5.Value = AllT1
            DateTimePicker6.Value = AllT1
            DateTimePicker7.Value = AllT1
            DateTimePicker8.Value = AllT1
            DateTimePicker9.Value = AllT1
            DateTimePicker10.Value = AllT1
            DateTimePicker11.Value = AllT1
            DateTimePicker12.Value = AllT1
            DateTimePicker13.Value = AllT1
            DateTimePicker14.Value = AllT1
            DateTimePicker15.Value = AllT1
            DateTimePicker16.Value = AllT1

            ' PhotoPath gets a single space and TenancyMoney gets 0 instead of being left empty.
            PhotoPathTextBox.Text = " "
            TenancyMoneyTextBox.Text = "0"
            Timer1.Enabled = False
        Catch ex As Exception
            Select Case gLanguageMode
                Case "CHT"
                    MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation, "訊息提示")
                Case "CHS"
                    MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation, "信息提示")
                Case "EN"
                    MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation, "Message")
            End Select
        End Try
    End Sub

    ''' <summary>
    ''' Enters edit mode for the current row with the same locking as an add, but without starting
    ''' Timer1, so the existing values are kept.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Try
            UserInfoBindingNavigator.Enabled = False
            UserInfoDataGridView.Enabled = False

            Button9.Visible = True
            Button10.Visible = True
        Catch ex As Exception
            Select Case gLanguageMode
                Case "CHT"
                    MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation, "訊息提示")
                Case "CHS"
                    MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation, "信息提示")
                Case "EN"
                    MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation, "Message")
            End Select
        End Try
    End Sub
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Try
            ' An empty or "0" port setting is treated as no reader configured, and the port is
            ' never opened.
            If gReaderComNum = "" OrElse gReaderComNum = "0" Then
                Select Case gLanguageMode
                    Case "CHT"
                        MsgBox("沒有設定讀卡機連接埠..", MsgBoxStyle.Exclamation, "錯誤訊息")
                    Case "CHS"
                        MsgBox("沒有設定讀卡機連接埠..", MsgBoxStyle.Exclamation, "错误信息")
                    Case "EN"
                        MsgBox("CardReader Port Is None..", MsgBoxStyle.Exclamation, "Error Message")
                End Select
                Exit Sub
            End If
            SerialPort1.PortName = gReaderComNum
            ' The reader link is 9600 baud, 8 data bits, no parity and one stop bit.
            SerialPort1.BaudRate = 9600
            SerialPort1.Parity = Parity.None
            SerialPort1.DataBits = 8
            SerialPort1.StopBits = StopBits.One
            SerialPort1.Open()
            frmMsg.Label1.Text = "開始讀取卡片程序"
            frmMsg.Label2.Text = "請在時間內讀取卡片序號"
            ' ShowDialog blocks here while DataReceived fills UserIDTextBox from another thread;
            ' the port is closed here only after the dialog returns.
            frmMsg.ShowDialog()
            SerialPort1.Close()
            frmMsg.Close()
        Catch ex As Exception
            Select Case gLanguageMode
                Case "CHT"
                    MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation, "訊息提示")
                Case "CHS"
                    MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation, "信息提示")
                Case "EN"
                    MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation, "Message")
            End Select
        End Try
    End Sub

    ''' <summary>
    ''' Runs on a serial worker thread, not the UI thread, so controls are touched only through
    ''' UpdateUI. The Finally closes the port after the first batch of data, whether or not it could
    ''' be read, so one card is read per Button1 press.
    ''' </summary>
    Private Sub SerialPort1_DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        Dim ComIn As String
        Try
            Try
                ' Waiting half a second lets the rest of the card's bytes reach the buffer before
                ' ReadExisting takes everything currently there.
                System.Threading.Thread.Sleep(500)
                SerialPort1.ReadTimeout = 1000
                ComIn = SerialPort1.ReadExisting()
                ' Len is converted to Boolean, so any non-empty read passes.
                If Len(ComIn) Then
                    UpdateUI(CheckStr(ComIn), Me.UserIDTextBox)
                End If
            Catch ex As Exception
                Select Case gLanguageMode
                    Case "CHT"
                        MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation, "訊息提示")
                    Case "CHS"
                        MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation, "信息提示")
                    Case "EN"
                        MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation, "Message")
                End Select
            End Try
        Finally
            SerialPort1.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Reduces raw reader text to a card number. Example: 0106000012345678ABCD contains the marker,
    ''' so characters 9 to 16 give 12345678 and the result is 1234567800; text without the marker is
    ''' only filtered and cut to 20 characters.
    ''' </summary>
    Private Function CheckStr(ByVal SCSN As String) As String
        Dim strChar As Integer
        Dim SCSN2 As String
        SCSN2 = ""
        For strChar = 1 To Len(SCSN)
            ' Keeps only ASCII digits 48-57, upper case letters 65-90 and lower case letters
            ' 97-122, dropping spaces, line ends and control bytes; And binds tighter than Or, so
            ' each pair of tests forms one range.
            If Asc(Mid(SCSN, strChar, 1)) >= 48 And Asc(Mid(SCSN, strChar, 1)) <= 57 Or Asc(Mid(SCSN, strChar, 1)) >= 65 And Asc(Mid(SCSN, strChar, 1)) <= 90 Or Asc(Mid(SCSN, strChar, 1)) >= 97 And Asc(Mid(SCSN, strChar, 1)) <= 122 Then
                SCSN2 = SCSN2 & Mid(SCSN, strChar, 1)
            End If
        Next
        ' InStr returns the match position, non-zero when found; Mid then takes from position 9
        ' whatever position the match began at.
        If InStr(1, SCSN2, "01060000", CompareMethod.Binary) Then
            SCSN2 = Mid(SCSN2, 9, 8) & "00"
        End If

        ' A longer result keeps only its last 20 characters, so a 24-character string loses its
        ' first 4.
        If Len(SCSN2) > 20 Then
            SCSN2 = Microsoft.VisualBasic.Strings.Right(SCSN2, 20)
        End If
        CheckStr = SCSN2
    End Function

    ''' <summary>
    ''' Any exception is swallowed, so a failed update leaves the text box and dialog as they were
    ''' without a message.
    ''' </summary>
    Private Sub UpdateUI(newText As String, c As Control)
        Try
            ' When called from the worker thread, the call is re-run on the UI thread. NeedClose
            ' runs only inside that call, on the UI thread.
            If Me.InvokeRequired Then
                ' Invoke blocks the worker thread until the UI thread has run UpdateUI with the
                ' same two arguments.
                Dim d As UpdateUICallBack = New UpdateUICallBack(AddressOf UpdateUI)
                Me.Invoke(d, New Object() {newText, c})
            Else
                c.Text = newText
                frmMsg.NeedClose()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Its signature matches UpdateUI, so Invoke can call back into that method.
    ''' </summary>
    Private Delegate Sub UpdateUICallBack(ByVal newText As String, c As Control)

End Class
