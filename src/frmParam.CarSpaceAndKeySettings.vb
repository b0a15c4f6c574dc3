' Provides the save and test actions of a parameter form that holds car-space counts, alert
' contacts, LED, SMS, WhatsApp, Telegram, security-code and invoice settings. Each save handler
' opens the executable's configuration and rewrites its appSettings keys from the form's controls.
' It then saves the file, refreshes the cached section, reloads My.Settings and calls
' frmMain.InitStart, in that order, so the reload reads the new file rather than cached values.
' The security-code editor works as a two-state toggle kept in Button6.Tag. Button7 cancels that
' edit, and Button8 refuses to save while an edit is still open.
Imports System.Configuration
Partial Public Class frmParam
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the bound CarSpace table first, then the general appSettings keys, then copies the
    ''' same form values into shared globals and recalculates space counts. Any exception stops the
    ''' remaining steps and shows its message, so a failure while writing the config can leave the
    ''' database already updated.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Try


            ' Validate commits the value of the control that has focus, and EndEdit pushes pending
            ' binding edits into DataSet1 before the adapter writes them.
            Validate()
            CarSpaceBindingSource.EndEdit()
            CarSpaceTableAdapter.Update(DataSet1.CarSpace)

            Dim config As System.Configuration.Configuration = System.Configuration.ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None)
            ' Each key is removed before it is added. KeyValueConfigurationCollection.Add joins a
            ' value onto an existing key with a comma, so removing first keeps exactly one value
            ' per key. Removing a key that is absent does nothing.
            config.AppSettings.Settings.Remove("WarningMobile0")
            config.AppSettings.Settings.Remove("WarningMobile1")
            config.AppSettings.Settings.Remove("WarningMobile2")
            config.AppSettings.Settings.Remove("SendWarningTiming")
            config.AppSettings.Settings.Remove("CheckLogIn")
            config.AppSettings.Settings.Remove("UserID")
            config.AppSettings.Settings.Remove("UserPW")

            config.AppSettings.Settings.Remove("TotalAreaCraSpace1")
            config.AppSettings.Settings.Remove("TotalAreaCraSpace2")
            config.AppSettings.Settings.Remove("TotalAreaCraSpace3")
            config.AppSettings.Settings.Remove("TotalAreaCraSpace4")
            config.AppSettings.Settings.Remove("TotalAreaCraSpace5")
            config.AppSettings.Settings.Remove("TotalAreaCraSpace6")
            config.AppSettings.Settings.Remove("TotalAreaCraSpace7")
            config.AppSettings.Settings.Remove("TotalAreaCraSpace8")
            config.AppSettings.Settings.Remove("TotalAreaCraSpace9")
            config.AppSettings.Settings.Remove("TotalAreaCraSpace10")

            config.AppSettings.Settings.Remove("EnWhatsAPP_Function")
            config.AppSettings.Settings.Remove("WhatsAPP_Service_IP")
            config.AppSettings.Settings.Remove("WhatsAPP_Index")

            config.AppSettings.Settings.Remove("MinCarSpace")
            config.AppSettings.Settings.Remove("CarInMinRange")
            config.AppSettings.Settings.Remove("CarInRangeCount")

            config.AppSettings.Settings.Remove("Led_LighBoxCom")
            config.AppSettings.Settings.Remove("Led_DayBright")
            config.AppSettings.Settings.Remove("Led_NightBright")

            config.AppSettings.Settings.Remove("SMS_ID")
            config.AppSettings.Settings.Remove("SMS_PW")

            config.AppSettings.Settings.Remove("Telegram_gid")

            ' Text boxes are stored verbatim with no numeric checks. Check boxes are stored as
            ' "True" or "False" through Boolean.ToString.
            config.AppSettings.Settings.Add("WarningMobile0", TextBox19.Text)
            config.AppSettings.Settings.Add("WarningMobile1", TextBox20.Text)
            config.AppSettings.Settings.Add("WarningMobile2", TextBox21.Text)
            config.AppSettings.Settings.Add("SendWarningTiming", TextBox22.Text)
            config.AppSettings.Settings.Add("CheckLogIn", CheckBox14.Checked.ToString)
            config.AppSettings.Settings.Add("UserID", TextBox23.Text)
            config.AppSettings.Settings.Add("UserPW", TextBox24.Text)
            config.AppSettings.Settings.Add("TotalAreaCraSpace1", TextBox118.Text)
            config.AppSettings.Settings.Add("TotalAreaCraSpace2", TextBox119.Text)
            config.AppSettings.Settings.Add("TotalAreaCraSpace3", TextBox120.Text)
            config.AppSettings.Settings.Add("TotalAreaCraSpace4", TextBox121.Text)
            config.AppSettings.Settings.Add("TotalAreaCraSpace5", TextBox122.Text)
            config.AppSettings.Settings.Add("TotalAreaCraSpace6", TextBox167.Text)
            config.AppSettings.Settings.Add("TotalAreaCraSpace7", TextBox168.Text)
            config.AppSettings.Settings.Add("TotalAreaCraSpace8", TextBox169.Text)
            config.AppSettings.Settings.Add("TotalAreaCraSpace9", TextBox170.Text)
            config.AppSettings.Settings.Add("TotalAreaCraSpace10", TextBox171.Text)

            config.AppSettings.Settings.Add("EnWhatsAPP_Function", CheckBox41.Checked.ToString)
            config.AppSettings.Settings.Add("WhatsAPP_Service_IP", TextBox123.Text)
            config.AppSettings.Settings.Add("MinCarSpace", TextBox131.Text)
            config.AppSettings.Settings.Add("CarInMinRange", TextBox132.Text)
            config.AppSettings.Settings.Add("CarInRangeCount", TextBox133.Text)

            config.AppSettings.Settings.Add("Led_LighBoxCom", TextBox152.Text)
            config.AppSettings.Settings.Add("Led_DayBright", TextBox153.Text)
            config.AppSettings.Settings.Add("Led_NightBright", TextBox154.Text)

            config.AppSettings.Settings.Add("SMS_ID", TextBox6.Text)
            config.AppSettings.Settings.Add("SMS_PW", TextBox7.Text)

            config.AppSettings.Settings.Add("Telegram_gid", Text_Telegram_gid.Text)

            ' Radio buttons 3 through 8 map in order to indexes "0" through "5". For example,
            ' RadioButton6 stores "3". When none is checked, the index falls back to "0", the same
            ' as RadioButton3.
            If RadioButton3.Checked = True Then
                config.AppSettings.Settings.Add("WhatsAPP_Index", "0")
            ElseIf RadioButton4.Checked = True Then
                config.AppSettings.Settings.Add("WhatsAPP_Index", "1")
            ElseIf RadioButton5.Checked = True Then
                config.AppSettings.Settings.Add("WhatsAPP_Index", "2")
            ElseIf RadioButton6.Checked = True Then
                config.AppSettings.Settings.Add("WhatsAPP_Index", "3")
            ElseIf RadioButton7.Checked = True Then
                config.AppSettings.Settings.Add("WhatsAPP_Index", "4")
            ElseIf RadioButton8.Checked = True Then
                config.AppSettings.Settings.Add("WhatsAPP_Index", "5")
            Else
                config.AppSettings.Settings.Add("WhatsAPP_Index", "0")
            End If

            ' Modified mode writes only changed entries. RefreshSection forces the next read of
            ' appSettings to come from disk, and My.Settings.Reload drops its cached values so
            ' InitStart sees the new settings.
            config.Save(System.Configuration.ConfigurationSaveMode.Modified)
            ConfigurationManager.RefreshSection("appSettings")
            My.Settings.Reload()

            ' The success message appears before the globals below are refreshed. For a
            ' gLanguageMode other than CHT, CHS or EN, no message is shown at all.
            frmMain.InitStart()
            Select Case gLanguageMode
                Case "CHT"
                    MsgBox("儲存成功!!", MsgBoxStyle.Information, "訊息提示")
                Case "CHS"
                    MsgBox("保存成功!!", MsgBoxStyle.Information, "信息提示")
                Case "EN"
                    MsgBox("Save Complete!!", MsgBoxStyle.Information, "Message")
            End Select

            ' Copies the form values into shared arrays as strings, indexes 0 to 3 for the overall
            ' counts and 0 to 9 for the special and per-area counts. TextBox118 to TextBox122 and
            ' TextBox167 to TextBox171 feed both gTotalAreaCarSpace and the TotalAreaCraSpace keys
            ' written above.
            CarSpaceInfo(0) = TotalSpaceTextBox.Text
            CarSpaceInfo(1) = NormalUseTextBox.Text
            CarSpaceInfo(2) = MemberUseTextBox.Text
            CarSpaceInfo(3) = HoldSpaceTextBox.Text
            gSpecialCarSpace(0) = TextBox84.Text
            gSpecialCarSpace(1) = TextBox85.Text
            gSpecialCarSpace(2) = TextBox86.Text
            gSpecialCarSpace(3) = TextBox87.Text
            gSpecialCarSpace(4) = TextBox88.Text

            gSpecialCarSpace(5) = TextBox172.Text
            gSpecialCarSpace(6) = TextBox173.Text
            gSpecialCarSpace(7) = TextBox174.Text
            gSpecialCarSpace(8) = TextBox175.Text
            gSpecialCarSpace(9) = TextBox176.Text

            gTotalAreaCarSpace(0) = TextBox118.Text
            gTotalAreaCarSpace(1) = TextBox119.Text
            gTotalAreaCarSpace(2) = TextBox120.Text
            gTotalAreaCarSpace(3) = TextBox121.Text
            gTotalAreaCarSpace(4) = TextBox122.Text
            gTotalAreaCarSpace(5) = TextBox167.Text
            gTotalAreaCarSpace(6) = TextBox168.Text
            gTotalAreaCarSpace(7) = TextBox169.Text
            gTotalAreaCarSpace(8) = TextBox170.Text
            gTotalAreaCarSpace(9) = TextBox171.Text

            gCheckLogIn = CheckBox14.Checked
            gUserID = TextBox23.Text
            gUserPW = TextBox24.Text
            ' A failure here is swallowed on purpose, so the space recalculation below still runs.
            Try
                GetMemberInSpace()
            Catch ex As Exception

            End Try

            ' Both recalculations are called with zero arguments, after every global they might
            ' read has been updated.
            Cal_CarSpace(0, 0)
            Cal_CarSpace_Special(0, 0)


        Catch ex As Exception
            ' The exception text is shown with a fixed Traditional Chinese caption, whatever the
            ' language mode.
            MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation, "訊息提示")
        End Try
    End Sub

    ''' <summary>
    ''' Lets the user pick a folder and stores it in TextBox25 with exactly one trailing backslash.
    ''' For example, C:\Data becomes C:\Data\, while D:\ stays D:\. Any exception is ignored.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Try
            FolderBrowserDialog1.RootFolder = Environment.SpecialFolder.MyComputer
            FolderBrowserDialog1.ShowDialog()
            If Strings.Right(FolderBrowserDialog1.SelectedPath, 1) = "\" Then
                TextBox25.Text = FolderBrowserDialog1.SelectedPath
            Else
                TextBox25.Text = FolderBrowserDialog1.SelectedPath + "\"
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Sends a test text to the first warning number, read from the global gWarningMobile(0) and
    ''' trimmed, not from TextBox19. Unsaved edits in the form therefore do not affect this test.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        frmMain.UpdateSMS(Trim(gWarningMobile(0)), gParkName & "  簡訊系統測試，請勿理會!", 0)

        ' The WhatsApp test is only put on the queue here; this handler does not wait for it to be
        ' sent.
        Send_WhatsAPP_Msg_Queue.Enqueue(gParkName & "  WhatsApp系統測試，請勿理會!")

    End Sub

    ''' <summary>
    ''' Button6.Tag acts as a two-state flag. At 0, the handler asks to unlock the security code for
    ''' editing. At 1, it validates the edited code and locks the box again. The code is not
    ''' persisted here; Button8 writes it as PinCode.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Dim mmm As Integer

        ' The tag is set to 1 before the confirmation box is shown.
        If Button6.Tag = 0 Then
            Button6.Tag = 1
            If MsgBox("您確定要變更安全碼?", MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.Question, "變更確認") = MsgBoxResult.Yes Then
                TextBox26.ReadOnly = False
                ' The current code is kept in TextBox26.Tag so Button7 can restore it. Showing
                ' Button7 also makes Button8 refuse to save.
                TextBox26.Tag = TextBox26.Text
                Button7.Visible = True
                Button6.Text = "確定"
            End If
        Else
            ' The code must be exactly 12 characters long.
            If TextBox26.Text.Length <> 12 Then
                MsgBox("安全碼字數不足..請重新檢查!!", MsgBoxStyle.Exclamation, "字數不足")
            Else
                For i = 1 To 12
                    mmm = Asc(Mid(TextBox26.Text, i, 1))
                    ' In Visual Basic, And binds tighter than Or, so this tests digit-or-A-to-F
                    ' for each character. Only uppercase hex passes. For example, "0123456789AB"
                    ' is accepted, while "0123456789ab" fails on its 11th character. On the first
                    ' bad character the handler exits, leaving the box editable.
                    If mmm >= Asc("0") And mmm <= Asc("9") Or mmm >= Asc("A") And mmm <= Asc("F") Then

                    Else
                        Select Case gLanguageMode
                            Case "CHT"
                                MsgBox("安全碼錯誤!! 0 - 9 , A - F", MsgBoxStyle.Exclamation, "訊息提示")
                            Case "CHS"
                                MsgBox("安全碼错误!! 0 - 9 , A - F", MsgBoxStyle.Exclamation, "信息提示")
                            Case "EN"
                                MsgBox("Error Self-Defined Code!! 0 - 9 , A - F", MsgBoxStyle.Exclamation, "Message")
                        End Select
                        Exit Sub
                    End If
                Next
                ' Restores the locked state, which re-enables saving in Button8.
                TextBox26.ReadOnly = True
                Button6.Tag = 0
                Button7.Visible = False
                Button6.Text = "變更安全碼"
                Select Case gLanguageMode
                    Case "CHT"
                        MsgBox("安全碼變更完成!", MsgBoxStyle.Information, "訊息提示")
                    Case "CHS"
                        MsgBox("安全碼變更完成!", MsgBoxStyle.Information, "訊息提示")
                    Case "EN"
                        MsgBox("安全碼變更完成!", MsgBoxStyle.Information, "訊息提示")
                End Select

            End If
        End If
    End Sub

    ''' <summary>
    ''' Cancels a security-code edit by restoring the text saved in TextBox26.Tag and resetting the
    ''' toggle to its locked state.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        TextBox26.Text = TextBox26.Tag
        TextBox26.ReadOnly = True
        Button6.Tag = 0
        Button6.Text = "變更安全碼"
        Button7.Visible = False

    End Sub

    ''' <summary>
    ''' Persists PinCode and Sector only after the user confirms twice over: first the warning
    ''' prompt, then a check that no security-code edit is still open.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click

        If MsgBox("您確定要變更此項重要參數?" + vbCrLf + "如果系統已經開始運作，請不要更改此參數!!", MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.Question, "變更確認") = MsgBoxResult.Yes Then
            ' A visible Button7 means the code in TextBox26 has not yet passed validation in
            ' Button6.
            If Button7.Visible = True Then
                MsgBox("安全碼尚未變更完成..無法儲存!!", MsgBoxStyle.Exclamation, "操作錯誤")
            Else
                Dim config As System.Configuration.Configuration = System.Configuration.ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None)
                config.AppSettings.Settings.Remove("PinCode")
                config.AppSettings.Settings.Remove("Sector")
                config.AppSettings.Settings.Add("PinCode", TextBox26.Text)
                ' Val reads the leading number and CInt rounds it with banker's rounding. For
                ' example, "3 floors" becomes "3", "2.5" becomes "2", "2.6" becomes "3", and text
                ' with no leading number becomes "0".
                config.AppSettings.Settings.Add("Sector", CInt(Val(ComboBox3.Text)).ToString)
                config.Save(System.Configuration.ConfigurationSaveMode.Modified)
                ConfigurationManager.RefreshSection("appSettings")
                My.Settings.Reload()
                frmMain.InitStart()


                MsgBox("重要設定儲存成功!!" + vbCrLf + "請重新啟動所有已經運作的程式!!", MsgBoxStyle.Exclamation, "成功")
            End If
        End If

    End Sub
    ''' <summary>
    ''' One handler serves ten buttons. Each button's Tag, "1" through "10", selects which invoice
    ''' number and count pair to save. Tag "1" uses the unsuffixed keys InvoiceNum and InvoiceCount,
    ''' and the others append the tag, as in InvoiceNum2.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button18.Click, Button19.Click, Button20.Click, Button21.Click, Button22.Click, Button23.Click, Button24.Click, Button25.Click, Button26.Click, Button11.Click
        Try


            Dim TextStr As String
            Dim btnTemp As Button
            btnTemp = CType(sender, Button)
            ' A button without a Tag throws here, and the outer Catch reports it.
            TextStr = btnTemp.Tag.ToString

            Dim config As System.Configuration.Configuration = System.Configuration.ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None)
            ' A tag outside "1" to "10" changes no keys, but the save, reload and success message
            ' still run.
            Select Case TextStr
                Case "1"
                    config.AppSettings.Settings.Remove("InvoiceNum")
                    config.AppSettings.Settings.Remove("InvoiceCount")
                    config.AppSettings.Settings.Add("InvoiceNum", TextBox27.Text)
                    ' The count goes through the same Val and CInt rules as Sector, so "120
                    ' sheets" is stored as "120". The invoice number text is stored unchanged.
                    config.AppSettings.Settings.Add("InvoiceCount", CInt(Val(TextBox28.Text)).ToString)
                Case "2"
                    config.AppSettings.Settings.Remove("InvoiceNum2")
                    config.AppSettings.Settings.Remove("InvoiceCount2")
                    config.AppSettings.Settings.Add("InvoiceNum2", TextBox89.Text)
                    config.AppSettings.Settings.Add("InvoiceCount2", CInt(Val(TextBox98.Text)).ToString)
                Case "3"
                    config.AppSettings.Settings.Remove("InvoiceNum3")
                    config.AppSettings.Settings.Remove("InvoiceCount3")
                    config.AppSettings.Settings.Add("InvoiceNum3", TextBox90.Text)
                    config.AppSettings.Settings.Add("InvoiceCount3", CInt(Val(TextBox99.Text)).ToString)
                Case "4"
                    config.AppSettings.Settings.Remove("InvoiceNum4")
                    config.AppSettings.Settings.Remove("InvoiceCount4")
                    config.AppSettings.Settings.Add("InvoiceNum4", TextBox91.Text)
                    config.AppSettings.Settings.Add("InvoiceCount4", CInt(Val(TextBox100.Text)).ToString)
                Case "5"
                    config.AppSettings.Settings.Remove("InvoiceNum5")
                    config.AppSettings.Settings.Remove("InvoiceCount5")
                    config.AppSettings.Settings.Add("InvoiceNum5", TextBox92.Text)
                    config.AppSettings.Settings.Add("InvoiceCount5", CInt(Val(TextBox101.Text)).ToString)
                Case "6"
                    config.AppSettings.Settings.Remove("InvoiceNum6")
                    config.AppSettings.Settings.Remove("InvoiceCount6")
                    config.AppSettings.Settings.Add("InvoiceNum6", TextBox93.Text)
                    config.AppSettings.Settings.Add("InvoiceCount6", CInt(Val(TextBox102.Text)).ToString)
                Case "7"
                    config.AppSettings.Settings.Remove("InvoiceNum7")
                    config.AppSettings.Settings.Remove("InvoiceCount7")
                    config.AppSettings.Settings.Add("InvoiceNum7", TextBox94.Text)
                    config.AppSettings.Settings.Add("InvoiceCount7", CInt(Val(TextBox103.Text)).ToString)
                Case "8"
                    config.AppSettings.Settings.Remove("InvoiceNum8")
                    config.AppSettings.Settings.Remove("InvoiceCount8")
                    config.AppSettings.Settings.Add("InvoiceNum8", TextBox95.Text)
                    config.AppSettings.Settings.Add("InvoiceCount8", CInt(Val(TextBox104.Text)).ToString)
                Case "9"
                    config.AppSettings.Settings.Remove("InvoiceNum9")
                    config.AppSettings.Settings.Remove("InvoiceCount9")
                    config.AppSettings.Settings.Add("InvoiceNum9", TextBox96.Text)
                    config.AppSettings.Settings.Add("InvoiceCount9", CInt(Val(TextBox105.Text)).ToString)
                Case "10"
                    config.AppSettings.Settings.Remove("InvoiceNum10")
                    config.AppSettings.Settings.Remove("InvoiceCount10")
                    config.AppSettings.Settings.Add("InvoiceNum10", TextBox97.Text)
                    config.AppSettings.Settings.Add("InvoiceCount10", CInt(Val(TextBox106.Text)).ToString)
            End Select
            ' The same save, refresh, reload and InitStart sequence as the other save handlers, so
            ' the new invoice values are in effect before the message appears.
            config.Save(System.Configuration.ConfigurationSaveMode.Modified)
            ConfigurationManager.RefreshSection("appSettings")
            My.Settings.Reload()
            frmMain.InitStart()


            MsgBox("發票" + TextStr + " 設定儲存成功!!", MsgBoxStyle.Exclamation, "成功")


        Catch ex As Exception
            MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation, "訊息提示")
        End Try
    End Sub


End Class
