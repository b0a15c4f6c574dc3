' Writes groups of parameter-screen values into the application's own exe configuration file, one
' button per group (camera, photo and ANPR options, paper and electronic invoices, plate
' recognition, the enabled-numbers list and the second invoice range). Each save handler opens the
' exe configuration, removes and then re-adds every key of its group from the current control
' values, saves, refreshes the cached appSettings section, reloads My.Settings and calls
' frmMain.InitStart. Nothing reaches disk until Save, so an exception raised earlier leaves the
' file unchanged, and the Catch only shows the message. The other handlers toggle the read-only
' state of a block of text boxes or warn when both invoice check boxes are checked, and several
' are empty.
Imports System.Configuration

Partial Public Class frmParam
    Inherits Form

    ''' <summary>
    ''' Saves the camera, photo, printer, IP-camera, ANPR and related flags in one batch, then
    ''' reports success or the exception text in the language chosen by gLanguageMode.
    ''' </summary>
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        Try
            ' ConfigurationUserLevel.None opens the configuration beside the executable rather
            ' than a per-user copy, so all users share these values, and a write the process may
            ' not make surfaces as an exception in the Catch.
            Dim config1 As Configuration = ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None)

            ' Every key is removed before it is added again because AppSettings Settings.Add on a
            ' key that already exists appends the new value to the old one with a comma instead of
            ' replacing it. Removing all keys first keeps one clean value per key.
            config1.AppSettings.Settings.Remove("EnCapPhoto")
            config1.AppSettings.Settings.Remove("ShowTime")
            config1.AppSettings.Settings.Remove("ShowParkName")
            config1.AppSettings.Settings.Remove("ShowUserInfo")
            config1.AppSettings.Settings.Remove("EnMask")
            config1.AppSettings.Settings.Remove("MaskColor")
            config1.AppSettings.Settings.Remove("AutoTime")
            config1.AppSettings.Settings.Remove("AllowPayCoin")
            config1.AppSettings.Settings.Remove("CamSavePath")
            config1.AppSettings.Settings.Remove("DefaultPrinter")
            config1.AppSettings.Settings.Remove("EnIPCam")
            config1.AppSettings.Settings.Remove("PhotoDay")
            config1.AppSettings.Settings.Remove("AnsyPhoto")
            config1.AppSettings.Settings.Remove("SpecialIP")
            config1.AppSettings.Settings.Remove("EneTag")
            config1.AppSettings.Settings.Remove("EnPhotoIPCam1")
            config1.AppSettings.Settings.Remove("IPCamURL1")
            config1.AppSettings.Settings.Remove("IPCamID1")
            config1.AppSettings.Settings.Remove("IPCamPW1")
            config1.AppSettings.Settings.Remove("IPCamFrameRate1")
            config1.AppSettings.Settings.Remove("EnPhotoIPCam2")
            config1.AppSettings.Settings.Remove("IPCamURL2")
            config1.AppSettings.Settings.Remove("IPCamID2")
            config1.AppSettings.Settings.Remove("IPCamPW2")
            config1.AppSettings.Settings.Remove("IPCamFrameRate2")
            config1.AppSettings.Settings.Remove("EnPhotoIPCam3")
            config1.AppSettings.Settings.Remove("IPCamURL3")
            config1.AppSettings.Settings.Remove("IPCamID3")
            config1.AppSettings.Settings.Remove("IPCamPW3")
            config1.AppSettings.Settings.Remove("IPCamFrameRate3")
            config1.AppSettings.Settings.Remove("EnPhotoIPCam4")
            config1.AppSettings.Settings.Remove("IPCamURL4")
            config1.AppSettings.Settings.Remove("IPCamID4")
            config1.AppSettings.Settings.Remove("IPCamPW4")
            config1.AppSettings.Settings.Remove("IPCamFrameRate4")
            config1.AppSettings.Settings.Remove("EnPhotoIPCam5")
            config1.AppSettings.Settings.Remove("IPCamURL5")
            config1.AppSettings.Settings.Remove("IPCamID5")
            config1.AppSettings.Settings.Remove("IPCamPW5")
            config1.AppSettings.Settings.Remove("IPCamFrameRate5")
            config1.AppSettings.Settings.Remove("EnPhotoIPCam6")
            config1.AppSettings.Settings.Remove("IPCamURL6")
            config1.AppSettings.Settings.Remove("IPCamID6")
            config1.AppSettings.Settings.Remove("IPCamPW6")
            config1.AppSettings.Settings.Remove("IPCamFrameRate6")
            config1.AppSettings.Settings.Remove("CreatNumGetPhoto")
            config1.AppSettings.Settings.Remove("EnDoublePhotoPix")
            config1.AppSettings.Settings.Remove("EnANPR")
            config1.AppSettings.Settings.Remove("PixMin")
            config1.AppSettings.Settings.Remove("PixMax")
            config1.AppSettings.Settings.Remove("DeviationAngle")
            config1.AppSettings.Settings.Remove("RotateAngle")
            config1.AppSettings.Settings.Remove("ContrastLevel")
            config1.AppSettings.Settings.Remove("PreciseMode")
            config1.AppSettings.Settings.Remove("ANPR_Monitor_Size0")
            config1.AppSettings.Settings.Remove("ANPR_Monitor_Size1")
            config1.AppSettings.Settings.Remove("ANPR_Photo_Size0")
            config1.AppSettings.Settings.Remove("ANPR_Photo_Size1")
            config1.AppSettings.Settings.Remove("IsCarInCam1")
            config1.AppSettings.Settings.Remove("IsCarInCam2")
            config1.AppSettings.Settings.Remove("IsCarInCam3")
            config1.AppSettings.Settings.Remove("IsCarInCam4")
            config1.AppSettings.Settings.Remove("EnEmguCV_IPCam")
            config1.AppSettings.Settings.Remove("EnHik_IpCam")
            config1.AppSettings.Settings.Remove("Hik_ID")
            config1.AppSettings.Settings.Remove("Hik_PW")
            config1.AppSettings.Settings.Remove("UseSST1")
            config1.AppSettings.Settings.Remove("UseSST2")
            config1.AppSettings.Settings.Remove("UseSST3")
            config1.AppSettings.Settings.Remove("UseSST4")
            config1.AppSettings.Settings.Remove("UseSST5")
            config1.AppSettings.Settings.Remove("UseSST6")
            ' Check boxes are stored with Boolean.ToString, so readers see the literal strings
            ' "True" or "False".
            config1.AppSettings.Settings.Add("EnCapPhoto", CheckBox12.Checked.ToString)
            config1.AppSettings.Settings.Add("ShowTime", CheckBox8.Checked.ToString)
            config1.AppSettings.Settings.Add("ShowParkName", CheckBox9.Checked.ToString)
            config1.AppSettings.Settings.Add("ShowUserInfo", CheckBox11.Checked.ToString)
            config1.AppSettings.Settings.Add("EnMask", CheckBox10.Checked.ToString)
            ' The mask colour is stored as its signed ARGB integer, for example opaque red becomes
            ' "-65536", so a reader must rebuild it with Color.FromArgb.
            config1.AppSettings.Settings.Add("MaskColor", Label18.BackColor.ToArgb.ToString)
            ' Text boxes such as this one are stored exactly as typed, with no numeric check, so
            ' any parsing and range checks fall to the code that reads the key.
            config1.AppSettings.Settings.Add("AutoTime", TextBox18.Text)
            config1.AppSettings.Settings.Add("AllowPayCoin", CheckBox15.Checked.ToString)
            config1.AppSettings.Settings.Add("CamSavePath", TextBox25.Text)
            config1.AppSettings.Settings.Add("DefaultPrinter", ComboBox2.Text)
            config1.AppSettings.Settings.Add("EnIPCam", CheckBox17.Checked.ToString)
            config1.AppSettings.Settings.Add("PhotoDay", TextBox59.Text)
            ' The Boolean here is passed without ToString and is converted implicitly, which gives
            ' the same "True" or "False" text as the other flags.
            config1.AppSettings.Settings.Add("AnsyPhoto", RadioButton1.Checked)
            config1.AppSettings.Settings.Add("SpecialIP", TextBox60.Text)
            config1.AppSettings.Settings.Add("EneTag", CheckBox22.Checked.ToString)
            ' Each IP camera is saved as five keys (enable flag, URL, ID, password, frame rate)
            ' with its number 1 to 6 as suffix. Readers look keys up by that suffix, so a new
            ' camera needs all five keys under the next number.
            config1.AppSettings.Settings.Add("EnPhotoIPCam1", CheckBox24.Checked.ToString)
            config1.AppSettings.Settings.Add("IPCamURL1", TextBox61.Text)
            config1.AppSettings.Settings.Add("IPCamID1", TextBox62.Text)
            config1.AppSettings.Settings.Add("IPCamPW1", TextBox63.Text)
            config1.AppSettings.Settings.Add("IPCamFrameRate1", TextBox64.Text)
            config1.AppSettings.Settings.Add("EnPhotoIPCam2", CheckBox30.Checked.ToString)
            config1.AppSettings.Settings.Add("IPCamURL2", TextBox72.Text)
            config1.AppSettings.Settings.Add("IPCamID2", TextBox71.Text)
            config1.AppSettings.Settings.Add("IPCamPW2", TextBox70.Text)
            config1.AppSettings.Settings.Add("IPCamFrameRate2", TextBox69.Text)
            config1.AppSettings.Settings.Add("EnPhotoIPCam3", CheckBox32.Checked.ToString)
            config1.AppSettings.Settings.Add("IPCamURL3", TextBox76.Text)
            config1.AppSettings.Settings.Add("IPCamID3", TextBox75.Text)
            config1.AppSettings.Settings.Add("IPCamPW3", TextBox74.Text)
            config1.AppSettings.Settings.Add("IPCamFrameRate3", TextBox73.Text)
            config1.AppSettings.Settings.Add("EnPhotoIPCam4", CheckBox34.Checked.ToString)
            config1.AppSettings.Settings.Add("IPCamURL4", TextBox80.Text)
            config1.AppSettings.Settings.Add("IPCamID4", TextBox79.Text)
            config1.AppSettings.Settings.Add("IPCamPW4", TextBox78.Text)
            config1.AppSettings.Settings.Add("IPCamFrameRate4", TextBox77.Text)
            config1.AppSettings.Settings.Add("EnPhotoIPCam5", CheckBox43.Checked.ToString)
            config1.AppSettings.Settings.Add("IPCamURL5", TextBox148.Text)
            config1.AppSettings.Settings.Add("IPCamID5", TextBox79.Text)
            config1.AppSettings.Settings.Add("IPCamPW5", TextBox78.Text)
            config1.AppSettings.Settings.Add("IPCamFrameRate5", TextBox77.Text)
            config1.AppSettings.Settings.Add("EnPhotoIPCam6", CheckBox44.Checked.ToString)
            config1.AppSettings.Settings.Add("IPCamURL6", TextBox149.Text)
            config1.AppSettings.Settings.Add("IPCamID6", TextBox79.Text)
            config1.AppSettings.Settings.Add("IPCamPW6", TextBox78.Text)
            config1.AppSettings.Settings.Add("IPCamFrameRate6", TextBox77.Text)
            config1.AppSettings.Settings.Add("CreatNumGetPhoto", CheckBox25.Checked.ToString)
            config1.AppSettings.Settings.Add("EnDoublePhotoPix", CheckBox26.Checked.ToString)
            config1.AppSettings.Settings.Add("EnANPR", CheckBox27.Checked.ToString)
            config1.AppSettings.Settings.Add("PixMin", TextBox65.Text)
            config1.AppSettings.Settings.Add("PixMax", TextBox66.Text)
            config1.AppSettings.Settings.Add("DeviationAngle", TextBox67.Text)
            config1.AppSettings.Settings.Add("RotateAngle", TextBox68.Text)
            ' The selected index is stored rather than the item text, so the saved value depends
            ' on the item order in the combo box, and it is "-1" when nothing is selected.
            config1.AppSettings.Settings.Add("ContrastLevel", ComboBox4.SelectedIndex.ToString)
            config1.AppSettings.Settings.Add("PreciseMode", ComboBox5.SelectedIndex.ToString)
            ' The monitor size is split at "*", so "640*480" saves "640" here and "480" on the
            ' next line. Text without "*" has only one part, and index (1) below then throws; the
            ' Catch shows the error before Save runs, so none of this batch is written.
            config1.AppSettings.Settings.Add("ANPR_Monitor_Size0", ComboBox6.Text.Split("*"c)(0))
            config1.AppSettings.Settings.Add("ANPR_Monitor_Size1", ComboBox6.Text.Split("*"c)(1))
            config1.AppSettings.Settings.Add("ANPR_Photo_Size0", TextBox81.Text) '抓圖比例
            ' Like the width above, the photo height is stored as raw text.
            config1.AppSettings.Settings.Add("ANPR_Photo_Size1", TextBox82.Text)
            config1.AppSettings.Settings.Add("IsCarInCam1", CheckBox28.Checked.ToString)
            config1.AppSettings.Settings.Add("IsCarInCam2", CheckBox29.Checked.ToString)
            config1.AppSettings.Settings.Add("IsCarInCam3", CheckBox30.Checked.ToString)
            config1.AppSettings.Settings.Add("IsCarInCam4", CheckBox31.Checked.ToString)
            config1.AppSettings.Settings.Add("EnEmguCV_IPCam", CheckBox45.Checked.ToString)
            config1.AppSettings.Settings.Add("EnHik_IpCam", CheckBox48.Checked.ToString) '2019.04.17增加
            config1.AppSettings.Settings.Add("Hik_ID", Text_HIK_ID.Text)
            config1.AppSettings.Settings.Add("Hik_PW", Text_HIK_PW.Text)
            ' The six UseSST flags follow the same numbered-suffix pattern as the camera keys.
            config1.AppSettings.Settings.Add("UseSST1", CheckBox49.Checked.ToString)
            config1.AppSettings.Settings.Add("UseSST2", CheckBox50.Checked.ToString)
            config1.AppSettings.Settings.Add("UseSST3", CheckBox51.Checked.ToString)
            config1.AppSettings.Settings.Add("UseSST4", CheckBox52.Checked.ToString)
            config1.AppSettings.Settings.Add("UseSST5", CheckBox53.Checked.ToString)
            config1.AppSettings.Settings.Add("UseSST6", CheckBox54.Checked.ToString)

            ' Modified mode writes the changed settings to the file. Everything before this line
            ' changed only the in-memory copy.
            config1.Save(ConfigurationSaveMode.Modified)
            ' ConfigurationManager caches the appSettings section. Without this refresh, later
            ' reads of ConfigurationManager.AppSettings in this process would still return the
            ' values from before the save.
            ConfigurationManager.RefreshSection("appSettings")
            ' Reloads My.Settings from storage so that values read through it are current after
            ' the file change.
            My.Settings.Reload()
            ' Called only after the save, refresh and reload, so any settings InitStart reads come
            ' from the file just written.
            frmMain.InitStart()
            ' Only the three listed modes show a message. With any other gLanguageMode value the
            ' save still happens, but no message appears.
            Select Case gLanguageMode
                Case "CHT"
                    MsgBox("儲存成功!!", MsgBoxStyle.Information, "訊息提示")
                Case "CHS"
                    MsgBox("保存成功!!", MsgBoxStyle.Information, "信息提示")
                Case "EN"
                    MsgBox("Save Complete!!", MsgBoxStyle.Information, "Message")
            End Select
        Catch ex As Exception
            ' The same language switch applies here, so with an unlisted mode a failed save is
            ' reported to no one.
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
    ''' Empty handler with no Handles clause, so nothing in this code attaches it to an event.
    ''' </summary>
    Private Sub Label94_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Empty handler with no Handles clause, as above.
    ''' </summary>
    Private Sub Label98_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Wired to CheckBox38 but does nothing. The box's state is not read by any code in this file.
    ''' </summary>
    Private Sub CheckBox38_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox38.CheckedChanged

    End Sub

    ''' <summary>
    ''' Saves the paper-invoice warning count and the paper-invoice enable flag. An exception ends
    ''' the save and its message is shown.
    ''' </summary>
    Private Sub Button27_Click(sender As Object, e As EventArgs) Handles Button27.Click
        '發票警訊張數
        Try
            ' Follows the same open, remove, add, save, refresh, reload and InitStart sequence as
            ' the camera save, limited to two keys.
            Dim config1 As Configuration = ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None)
            config1.AppSettings.Settings.Remove("InvoiceWarningCount")
            config1.AppSettings.Settings.Remove("EnOldInvoice")

            ' The warning count is stored as typed, so non-numeric text is saved unchanged.
            config1.AppSettings.Settings.Add("InvoiceWarningCount", TextBox108.Text.ToString)
            config1.AppSettings.Settings.Add("EnOldInvoice", CheckBox39.Checked.ToString)

            config1.Save(ConfigurationSaveMode.Modified)
            ConfigurationManager.RefreshSection("appSettings")
            My.Settings.Reload()
            frmMain.InitStart()

            ' Unlike the camera save, this message and the one below are always in Chinese,
            ' whatever gLanguageMode holds.
            MsgBox("發票警訊張數儲存成功!!", MsgBoxStyle.Exclamation, "成功")
        Catch ex As Exception
            MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation, "訊息提示")
        End Try
    End Sub

    ''' <summary>
    ''' Saves the fixed electronic-invoice parameters: company names, phone, address, tax number,
    ''' donation code and name, minimum count and parent IP. An exception ends the save and its
    ''' message is shown.
    ''' </summary>
    Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.Click
        '電子發票固定參數
        Try
            ' Saves the electronic-invoice parameters with the same remove-then-add pattern so
            ' that no key gets a comma-joined value.
            Dim config1 As Configuration = ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None)
            config1.AppSettings.Settings.Remove("MainCompanyName")
            config1.AppSettings.Settings.Remove("SubCompanyName")
            config1.AppSettings.Settings.Remove("CompanyPhone")
            config1.AppSettings.Settings.Remove("NPOBAN_SN")
            config1.AppSettings.Settings.Remove("NPOBAN_Name")
            config1.AppSettings.Settings.Remove("CompanyTax")
            config1.AppSettings.Settings.Remove("EI_Min_Count")
            config1.AppSettings.Settings.Remove("ParentIP")
            config1.AppSettings.Settings.Remove("EnEInvoice")
            config1.AppSettings.Settings.Remove("CompanyAddress")
            config1.AppSettings.Settings.Remove("EnDisMemberReCheck")
            config1.AppSettings.Settings.Add("MainCompanyName", TextBox110.Text.ToString)
            config1.AppSettings.Settings.Add("SubCompanyName", TextBox111.Text.ToString)
            config1.AppSettings.Settings.Add("CompanyPhone", TextBox112.Text.ToString)
            config1.AppSettings.Settings.Add("NPOBAN_SN", TextBox113.Text.ToString)
            config1.AppSettings.Settings.Add("NPOBAN_Name", TextBox114.Text.ToString)
            config1.AppSettings.Settings.Add("CompanyTax", TextBox115.Text.ToString)
            config1.AppSettings.Settings.Add("EI_Min_Count", TextBox116.Text.ToString)
            config1.AppSettings.Settings.Add("ParentIP", TextBox117.Text.ToString)
            ' EnEInvoice comes from CheckBox40, the box whose combination with CheckBox39 (paper
            ' invoices) triggers the warnings further down. The save itself does not stop both
            ' from being stored as True.
            config1.AppSettings.Settings.Add("EnEInvoice", CheckBox40.Checked.ToString)
            config1.AppSettings.Settings.Add("CompanyAddress", TextBox166.Text.ToString)
            ' This flag is saved with the invoice group even though it comes from a separately
            ' named check box.
            config1.AppSettings.Settings.Add("EnDisMemberReCheck", Check_EnDisMemberReCheck.Checked.ToString)

            config1.Save(ConfigurationSaveMode.Modified)
            ConfigurationManager.RefreshSection("appSettings")
            My.Settings.Reload()
            frmMain.InitStart()

            MsgBox("電子發票相關參數儲存成功!!", MsgBoxStyle.Exclamation, "成功")
        Catch ex As Exception
            MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation, "訊息提示")
        End Try
    End Sub

    ''' <summary>
    ''' Empty handler for TextBox114 (the donation name field saved above).
    ''' </summary>
    Private Sub TextBox114_TextChanged(sender As Object, e As EventArgs) Handles TextBox114.TextChanged

    End Sub

    ''' <summary>
    ''' Empty handler with no Handles clause.
    ''' </summary>
    Private Sub Label125_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Empty handler for TextBox113 (the donation code field saved above).
    ''' </summary>
    Private Sub TextBox113_TextChanged(sender As Object, e As EventArgs) Handles TextBox113.TextChanged

    End Sub

    ''' <summary>
    ''' Empty handler with no Handles clause.
    ''' </summary>
    Private Sub Label124_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Toggles between editing and locking the ten area space-count text boxes. Only TextBox118's
    ''' state is flipped; the other nine copy it, so the whole block always ends in the same state
    ''' even if the boxes differed before.
    ''' </summary>
    Private Sub Button29_Click(sender As Object, e As EventArgs) Handles Button29.Click
        TextBox118.ReadOnly = Not TextBox118.ReadOnly

        ' These assignments must follow the flip above. Copying before it would leave the other
        ' boxes one step behind TextBox118.
        TextBox119.ReadOnly = TextBox118.ReadOnly
        TextBox120.ReadOnly = TextBox118.ReadOnly
        TextBox121.ReadOnly = TextBox118.ReadOnly
        TextBox122.ReadOnly = TextBox118.ReadOnly
        TextBox167.ReadOnly = TextBox118.ReadOnly

        TextBox168.ReadOnly = TextBox118.ReadOnly
        TextBox169.ReadOnly = TextBox118.ReadOnly
        TextBox170.ReadOnly = TextBox118.ReadOnly
        TextBox171.ReadOnly = TextBox118.ReadOnly

        ' The caption names the action the next click performs: while the boxes are read-only it
        ' offers to set the counts, and while they are editable it offers to lock them.
        If TextBox118.ReadOnly = True Then
            Button29.Text = "設定分區全部車位數"
        Else
            Button29.Text = "鎖定分區全部車位數"
        End If

    End Sub

    ''' <summary>
    ''' Warns when both invoice modes are checked. The warning fires only when this change leaves
    ''' both checked, so unchecking either box never warns. The box is not unchecked automatically,
    ''' and while bFirstStart is True no message appears.
    ''' </summary>
    Private Sub CheckBox39_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox39.CheckedChanged
        If CheckBox39.Checked = True And CheckBox40.Checked = True Then
            If bFirstStart = False Then
                MsgBox("注意!!電子發票不可同時勾選為啟用，請確實檢查。", MsgBoxStyle.Exclamation, "錯誤提示")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mirror of the CheckBox39 handler, so the warning appears whichever of the two boxes is
    ''' checked second.
    ''' </summary>
    Private Sub CheckBox40_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox40.CheckedChanged
        If CheckBox39.Checked = True And CheckBox40.Checked = True Then
            If bFirstStart = False Then
                MsgBox("注意!!傳統發票不可同時勾選為啟用，請確實檢查。", MsgBoxStyle.Exclamation, "錯誤提示")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Empty handler, although Button13's Click is wired to it.
    ''' </summary>
    Private Sub Button13_Click_1(sender As Object, e As EventArgs) Handles Button13.Click

    End Sub

    ''' <summary>
    ''' Empty handler for clicks on TabPage4.
    ''' </summary>
    Private Sub TabPage4_Click(sender As Object, e As EventArgs) Handles TabPage4.Click

    End Sub

    ''' <summary>
    ''' Saves the plate-recognition rules. PlateInCount is removed with the others and added after
    ''' its range check. An exception ends the save and its message is shown.
    ''' </summary>
    Private Sub Button30_Click(sender As Object, e As EventArgs) Handles Button30.Click
        ' Saves the plate-recognition flags and PlateInCount.
        Try
            Dim config1 As Configuration = ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None)
            config1.AppSettings.Settings.Remove("EnPlateBlurry")
            config1.AppSettings.Settings.Remove("EnPlateMemberMode")
            config1.AppSettings.Settings.Remove("PlateMemberNeedAllPass")
            config1.AppSettings.Settings.Remove("EnLimitMemberPlate")
            config1.AppSettings.Settings.Remove("EnAnsyBehindPlate")
            config1.AppSettings.Settings.Remove("EnPlateInOnlyMember")
            config1.AppSettings.Settings.Remove("PlateMemberNeedAllPass_Out")
            config1.AppSettings.Settings.Remove("PlateInCount")
            config1.AppSettings.Settings.Add("EnPlateBlurry", CheckBox46.Checked.ToString)
            config1.AppSettings.Settings.Add("EnPlateMemberMode", CheckBox_EnPlateMemberMode.Checked.ToString)
            config1.AppSettings.Settings.Add("PlateMemberNeedAllPass", Check_PlateMemberNeedAllPass.Checked.ToString)
            config1.AppSettings.Settings.Add("EnLimitMemberPlate", Check_EnLimitMemberPlate.Checked.ToString)
            config1.AppSettings.Settings.Add("EnAnsyBehindPlate", Check_EnAnsyBehindPlate.Checked.ToString)
            config1.AppSettings.Settings.Add("EnPlateInOnlyMember", Check_EnPlateInOnlyMember.Checked.ToString)
            config1.AppSettings.Settings.Add("PlateMemberNeedAllPass_Out", Check_PlateMemberNeedAllPass_Out.Checked.ToString)
            ' If the conversion below fails, _nCount keeps its default of 0, which the range check
            ' then turns into 1.
            Dim _nCount As Integer
            Try
                ' Val reads the leading number and ignores the rest, so "3" or "3 lanes" gives 3
                ' and "abc" gives 0. CInt rounds half to even, so "2.5" gives 2 and "2.6" gives 3.
                ' A number too big for Integer throws inside the inner Try and leaves 0.
                _nCount = CInt(Val(Combo_PlateInCount.Text))
            Catch ex As Exception

            End Try
            ' Limits the count to 1 through 6. Any value outside that range, for example "0", "-2"
            ' or "9", is saved as 1, so the setting is never stored as zero or negative.
            If _nCount <= 0 Or _nCount > 6 Then
                _nCount = 1
            End If
            config1.AppSettings.Settings.Add("PlateInCount", _nCount.ToString)
            config1.Save(ConfigurationSaveMode.Modified)
            ConfigurationManager.RefreshSection("appSettings")
            My.Settings.Reload()
            frmMain.InitStart()

            MsgBox("車牌辨識相關參數儲存成功!!", MsgBoxStyle.Exclamation, "成功")
        Catch ex As Exception
            MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation, "訊息提示")
        End Try
    End Sub

    ''' <summary>
    ''' Builds MC_EnString from the 64 numbered check boxes and saves it with the other MC, LED and
    ''' CMC settings.
    ''' </summary>
    Private Sub Button31_Click(sender As Object, e As EventArgs) Handles Button31.Click
        '先處理啟用欄位
        Dim strEnStr As String
        ' The list-building Try is separate from the save, so a failure while building strEnStr
        ' skips straight to the save instead of cancelling it.
        Try
            ' Each checked box appends its two-digit number and a comma, in ascending order. With
            ' boxes 01, 05 and 12 checked the string grows to "01,05,12,". Numbers stay
            ' zero-padded, so readers see "05", not "5".
            If Check_MC_01.Checked = True Then
                strEnStr = strEnStr & "01" & ","
            End If
            If Check_MC_02.Checked = True Then
                strEnStr = strEnStr & "02" & ","
            End If
            If Check_MC_03.Checked = True Then
                strEnStr = strEnStr & "03" & ","
            End If
            If Check_MC_04.Checked = True Then
                strEnStr = strEnStr & "04" & ","
            End If
            If Check_MC_05.Checked = True Then
                strEnStr = strEnStr & "05" & ","
            End If
            If Check_MC_06.Checked = True Then
                strEnStr = strEnStr & "06" & ","
            End If
            If Check_MC_07.Checked = True Then
                strEnStr = strEnStr & "07" & ","
            End If
            If Check_MC_08.Checked = True Then
                strEnStr = strEnStr & "08" & ","
            End If
            If Check_MC_09.Checked = True Then
                strEnStr = strEnStr & "09" & ","
            End If
            If Check_MC_10.Checked = True Then
                strEnStr = strEnStr & "10" & ","
            End If
            If Check_MC_11.Checked = True Then
                strEnStr = strEnStr & "11" & ","
            End If
            If Check_MC_12.Checked = True Then
                strEnStr = strEnStr & "12" & ","
            End If
            If Check_MC_13.Checked = True Then
                strEnStr = strEnStr & "13" & ","
            End If
            If Check_MC_14.Checked = True Then
                strEnStr = strEnStr & "14" & ","
            End If
            If Check_MC_15.Checked = True Then
                strEnStr = strEnStr & "15" & ","
            End If
            If Check_MC_16.Checked = True Then
                strEnStr = strEnStr & "16" & ","
            End If

            If Check_MC_17.Checked = True Then
                strEnStr = strEnStr & "17" & ","
            End If
            If Check_MC_18.Checked = True Then
                strEnStr = strEnStr & "18" & ","
            End If
            If Check_MC_19.Checked = True Then
                strEnStr = strEnStr & "19" & ","
            End If
            If Check_MC_20.Checked = True Then
                strEnStr = strEnStr & "20" & ","
            End If
            If Check_MC_21.Checked = True Then
                strEnStr = strEnStr & "21" & ","
            End If
            If Check_MC_22.Checked = True Then
                strEnStr = strEnStr & "22" & ","
            End If
            If Check_MC_23.Checked = True Then
                strEnStr = strEnStr & "23" & ","
            End If
            If Check_MC_24.Checked = True Then
                strEnStr = strEnStr & "24" & ","
            End If
            If Check_MC_25.Checked = True Then
                strEnStr = strEnStr & "25" & ","
            End If
            If Check_MC_26.Checked = True Then
                strEnStr = strEnStr & "26" & ","
            End If
            If Check_MC_27.Checked = True Then
                strEnStr = strEnStr & "27" & ","
            End If
            If Check_MC_28.Checked = True Then
                strEnStr = strEnStr & "28" & ","
            End If
            If Check_MC_29.Checked = True Then
                strEnStr = strEnStr & "29" & ","
            End If
            If Check_MC_30.Checked = True Then
                strEnStr = strEnStr & "30" & ","
            End If
            If Check_MC_31.Checked = True Then
                strEnStr = strEnStr & "31" & ","
            End If
            If Check_MC_32.Checked = True Then
                strEnStr = strEnStr & "32" & ","
            End If

            If Check_MC_33.Checked = True Then
                strEnStr = strEnStr & "33" & ","
            End If
            If Check_MC_34.Checked = True Then
                strEnStr = strEnStr & "34" & ","
            End If
            If Check_MC_35.Checked = True Then
                strEnStr = strEnStr & "35" & ","
            End If
            If Check_MC_36.Checked = True Then
                strEnStr = strEnStr & "36" & ","
            End If
            If Check_MC_37.Checked = True Then
                strEnStr = strEnStr & "37" & ","
            End If
            If Check_MC_38.Checked = True Then
                strEnStr = strEnStr & "38" & ","
            End If
            If Check_MC_39.Checked = True Then
                strEnStr = strEnStr & "39" & ","
            End If
            If Check_MC_40.Checked = True Then
                strEnStr = strEnStr & "40" & ","
            End If
            If Check_MC_41.Checked = True Then
                strEnStr = strEnStr & "41" & ","
            End If
            If Check_MC_42.Checked = True Then
                strEnStr = strEnStr & "42" & ","
            End If
            If Check_MC_43.Checked = True Then
                strEnStr = strEnStr & "43" & ","
            End If
            If Check_MC_44.Checked = True Then
                strEnStr = strEnStr & "44" & ","
            End If
            If Check_MC_45.Checked = True Then
                strEnStr = strEnStr & "45" & ","
            End If
            If Check_MC_46.Checked = True Then
                strEnStr = strEnStr & "46" & ","
            End If
            If Check_MC_47.Checked = True Then
                strEnStr = strEnStr & "47" & ","
            End If
            If Check_MC_48.Checked = True Then
                strEnStr = strEnStr & "48" & ","
            End If
            If Check_MC_49.Checked = True Then
                strEnStr = strEnStr & "49" & ","
            End If
            If Check_MC_50.Checked = True Then
                strEnStr = strEnStr & "50" & ","
            End If
            If Check_MC_51.Checked = True Then
                strEnStr = strEnStr & "51" & ","
            End If
            If Check_MC_52.Checked = True Then
                strEnStr = strEnStr & "52" & ","
            End If
            If Check_MC_53.Checked = True Then
                strEnStr = strEnStr & "53" & ","
            End If
            If Check_MC_54.Checked = True Then
                strEnStr = strEnStr & "54" & ","
            End If
            If Check_MC_55.Checked = True Then
                strEnStr = strEnStr & "55" & ","
            End If
            If Check_MC_56.Checked = True Then
                strEnStr = strEnStr & "56" & ","
            End If
            If Check_MC_57.Checked = True Then
                strEnStr = strEnStr & "57" & ","
            End If
            If Check_MC_58.Checked = True Then
                strEnStr = strEnStr & "58" & ","
            End If
            If Check_MC_59.Checked = True Then
                strEnStr = strEnStr & "59" & ","
            End If
            If Check_MC_60.Checked = True Then
                strEnStr = strEnStr & "60" & ","
            End If
            If Check_MC_61.Checked = True Then
                strEnStr = strEnStr & "61" & ","
            End If
            If Check_MC_62.Checked = True Then
                strEnStr = strEnStr & "62" & ","
            End If
            If Check_MC_63.Checked = True Then
                strEnStr = strEnStr & "63" & ","
            End If
            If Check_MC_64.Checked = True Then
                strEnStr = strEnStr & "64" & ","
            End If
            ' Drops the single trailing comma, turning "01,05,12," into "01,05,12". If no box is
            ' checked, nothing was appended and this trim does not apply.
            If Microsoft.VisualBasic.Right(strEnStr, 1) = "," Then
                strEnStr = Microsoft.VisualBasic.Left(strEnStr, strEnStr.Length - 1)
            End If
        Catch ex As Exception

        End Try

        ' The second Try runs whether or not building the list succeeded, and it is the only part
        ' that touches the configuration file.
        Try
            ' Uses the same remove-then-add sequence, so MC_EnString is replaced rather than
            ' comma-appended to its old value.
            Dim config1 As Configuration = ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None)
            config1.AppSettings.Settings.Remove("MC_ServerIP")
            config1.AppSettings.Settings.Remove("MC_Count")
            config1.AppSettings.Settings.Remove("MC_EnString")
            config1.AppSettings.Settings.Remove("EnMCWarning")
            config1.AppSettings.Settings.Remove("LedStrCom")
            config1.AppSettings.Settings.Remove("En_Show_OBO_Car_Space")
            config1.AppSettings.Settings.Remove("EnShowNormalCarSpace")
            config1.AppSettings.Settings.Remove("CMC_Com")

            config1.AppSettings.Settings.Remove("CMC_Out_MinTime")
            config1.AppSettings.Settings.Add("MC_ServerIP", Text_MC_ServerIP.Text)
            ' MC_Count is stored as typed and is not compared with how many boxes are checked in
            ' MC_EnString.
            config1.AppSettings.Settings.Add("MC_Count", Text_MC_Count.Text)
            ' This stores the list built above exactly as built, in ascending two-digit form.
            config1.AppSettings.Settings.Add("MC_EnString", strEnStr)
            config1.AppSettings.Settings.Add("EnMCWarning", Check_EnMCWarning.Checked.ToString)
            config1.AppSettings.Settings.Add("LedStrCom", Text_LedStrCom.Text)
            config1.AppSettings.Settings.Add("En_Show_OBO_Car_Space", Check_En_Show_OBO_Car_Space.Checked.ToString)
            config1.AppSettings.Settings.Add("EnShowNormalCarSpace", Check_EnShowNormalCarSpace.Checked.ToString)

            ' The CMC port and minimum exit time are stored as raw text with no format or range
            ' check.
            config1.AppSettings.Settings.Add("CMC_Com", Text_CMC_Com.Text)
            config1.AppSettings.Settings.Add("CMC_Out_MinTime", Text_CMC_Out_MinTime.Text)

            ' As in the other save handlers, nothing is written before this call, and the refresh,
            ' reload and InitStart that follow make the new values visible to the running program.
            config1.Save(ConfigurationSaveMode.Modified)
            ConfigurationManager.RefreshSection("appSettings")
            My.Settings.Reload()
            frmMain.InitStart()

            ' The success message is always in Chinese, whatever gLanguageMode holds.
            MsgBox("限制機構相關參數儲存成功!!", MsgBoxStyle.Exclamation, "成功")
        Catch ex As Exception
            MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation, "訊息提示")
        End Try
    End Sub

    ''' <summary>
    ''' Saves the first second-invoice-number range. An exception after the file is opened ends the
    ''' save and its message is shown.
    ''' </summary>
    Private Sub Button32_Click(sender As Object, e As EventArgs) Handles Button32.Click
        ' The sender is cast to Button so that its Tag can be read. This cast and the Tag read run
        ' before the Try, so their exceptions are not handled by this method's Catch.
        Dim btn As Button = CType(sender, Button)
        Dim enum_str = btn.Tag.ToString

        ' Opening the configuration also happens before the Try, which is why the summary limits
        ' the handled exceptions to those after the file is opened.
        Dim config1 As Configuration = ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None)
        Try
            config1.AppSettings.Settings.Remove("Second_InvoiceNum1")
            config1.AppSettings.Settings.Remove("Second_InvoiceCount1")

            ' The second invoice number is stored exactly as typed.
            config1.AppSettings.Settings.Add("Second_InvoiceNum1", TextBox156.Text)
            ' The count is normalised before saving: "250 sheets" becomes "250", empty text
            ' becomes "0", and "12.5" becomes "12" because CInt rounds half to even. A value too
            ' large for Integer throws and is reported by the Catch before Save runs.
            config1.AppSettings.Settings.Add("Second_InvoiceCount1", CInt(Val(TextBox155.Text)).ToString)

            config1.Save(ConfigurationSaveMode.Modified)
            ConfigurationManager.RefreshSection("appSettings")
            My.Settings.Reload()
            frmMain.InitStart()

            ' Shown only after Save, the refresh, the reload and InitStart have all finished
            ' without throwing.
            MsgBox("第二發票號碼1  設定儲存成功!!", MsgBoxStyle.Exclamation, "成功")

        Catch ex As Exception
            MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation, "訊息提示")
        End Try
    End Sub

End Class
