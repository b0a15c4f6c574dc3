' Handles client-list editing on the parameter form and two buttons that save settings. Client
' rows are edited through the bound grid. In edit mode the navigator and grid are disabled, the
' text boxes are unlocked, and the save and cancel buttons are shown. Saves go through a table
' adapter to the database. Each settings button rewrites a group of appSettings keys in the
' executable's configuration file from the form's controls, refreshes the cached settings, then
' calls frmMain.InitStart. A pair of check boxes sets gParkDay, which the first settings button
' writes out. Every message box picks its caption from gLanguageMode.
Imports System.Windows.Forms
Imports Emgu.CV
Imports Emgu.CV.UI
Imports Emgu.CV.Structure
Imports System.Configuration
Partial Public Class frmParam
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Commits the edit begun by the add or edit buttons and leaves edit mode. Validate pushes
    ''' pending control values into the bound data, EndEdit commits the current row into
    ''' DataSet1.ClientData, and Update writes the table's changes to the database. The UI is
    ''' restored only after Update returns, so a failed write leaves the form in edit mode with the
    ''' row still in the DataSet, ready for another save or a cancel.
    ''' </summary>
    Private Sub Button10_Click(sender As System.Object, e As System.EventArgs) Handles Button10.Click
        Try
            Me.Validate()
            Me.BindingSource1.EndEdit()

            Me.ClientDataTableAdapter.Update(Me.DataSet1.ClientData)
            ' These restore steps undo exactly what the add and edit handlers changed, in the same
            ' controls.
            BindingNavigator1.Enabled = True
            DataGridView1.Enabled = True
            Button9.Visible = False
            Button10.Visible = False
            ControlAll(True)
        Catch ex As Exception
            ' Captions exist only for the three codes below and there is no Case Else, so with any
            ' other gLanguageMode value the error produces no message at all.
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
    ''' IsLock True makes the three client text boxes read-only and False unlocks them; callers pass
    ''' False on entering edit mode and True on leaving it.
    ''' </summary>
    Private Sub ControlAll(IsLock As Boolean)

        ClientIPTextBox.ReadOnly = IsLock
        ClientNameTextBox.ReadOnly = IsLock
        ClientPortTextBox.ReadOnly = IsLock
    End Sub

    ''' <summary>
    ''' Enters edit mode for a new row. The navigator and grid are disabled so the current row can't
    ''' change mid-edit, the text boxes unlock, and Button9 (cancel) and Button10 (save) appear. The
    ''' row itself is added by the navigator's own add item.
    ''' </summary>
    Private Sub BindingNavigatorAddNewItem_Click(sender As System.Object, e As System.EventArgs) Handles BindingNavigatorAddNewItem.Click
        BindingNavigator1.Enabled = False
        ControlAll(False)
        Button9.Visible = True
        Button10.Visible = True
        DataGridView1.Enabled = False
    End Sub

    ''' <summary>
    ''' Same edit-mode entry as the add button, but for the row already selected; either way the
    ''' mode is left only through Button9 or Button10.
    ''' </summary>
    Private Sub ToolStripButton3_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton3.Click
        BindingNavigator1.Enabled = False
        ControlAll(False)
        Button9.Visible = True
        Button10.Visible = True
        DataGridView1.Enabled = False
    End Sub

    Private Sub Button9_Click(sender As System.Object, e As System.EventArgs) Handles Button9.Click
        Try
            ' CancelEdit discards the uncommitted changes to the current item before EndEdit
            ' closes the edit. Unlike Button10, nothing is sent to the database here.
            BindingSource1.CancelEdit()

            BindingSource1.EndEdit()
            BindingNavigator1.Enabled = True
            DataGridView1.Enabled = True

            Button9.Visible = False
            Button10.Visible = False
            ControlAll(True)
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
    ''' Saves through the same Validate, EndEdit, Update sequence as Button10 but leaves the
    ''' edit-mode controls as they are, then confirms success in the current language.
    ''' </summary>
    Private Sub UserTBindingNavigatorSaveItem_Click(sender As System.Object, e As System.EventArgs) Handles UserTBindingNavigatorSaveItem.Click
        Try
            Me.Validate()
            Me.BindingSource1.EndEdit()

            Me.ClientDataTableAdapter.Update(Me.DataSet1.ClientData)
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

    Private Sub TextBox7_TextChanged(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub Label7_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Writes the first group of appSettings keys back into the executable's configuration file.
    ''' Each key is removed before being added because Add on a key that already exists combines the
    ''' two values instead of replacing one with the other. Most values are taken from the controls
    ''' as raw text, with no range or number checks.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click


        Try
            ' ConfigurationUserLevel.None opens the application's own config file beside the
            ' executable, not a per-user file.
            Dim config1 = System.Configuration.ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None)

            config1.AppSettings.Settings.Remove("MoneyUnit")
            config1.AppSettings.Settings.Remove("TimeUnit")
            config1.AppSettings.Settings.Remove("MinUseTime")
            config1.AppSettings.Settings.Remove("CrossDayAddMoney")
            config1.AppSettings.Settings.Remove("FreeMinute")

            config1.AppSettings.Settings.Remove("EnSpecialFirstHour")
            config1.AppSettings.Settings.Remove("EnFreeBuffer")
            config1.AppSettings.Settings.Remove("FreeBufferHour")
            config1.AppSettings.Settings.Remove("FreeBufferMin")
            config1.AppSettings.Settings.Remove("ParkName")
            config1.AppSettings.Settings.Remove("SMS_ID")
            config1.AppSettings.Settings.Remove("SMS_PW")

            config1.AppSettings.Settings.Remove("ReaderComNum")
            config1.AppSettings.Settings.Remove("EnNoOpenDoorComm")
            config1.AppSettings.Settings.Remove("EnMemberControl")
            config1.AppSettings.Settings.Remove("EnNormalLogInPrinter")
            config1.AppSettings.Settings.Remove("AutoIDLen")

            config1.AppSettings.Settings.Remove("ClearIDDay")
            config1.AppSettings.Settings.Remove("CarInMin")
            config1.AppSettings.Settings.Remove("AutoScanClient")
            config1.AppSettings.Settings.Remove("AutoScanClient2")
            config1.AppSettings.Settings.Remove("ClearPhotoDay")

            config1.AppSettings.Settings.Remove("ParkDay")
            config1.AppSettings.Settings.Remove("ParkDayHourUnit")
            config1.AppSettings.Settings.Remove("Mobile")
            config1.AppSettings.Settings.Remove("AutoChar")
            config1.AppSettings.Settings.Remove("Lateness")
            config1.AppSettings.Settings.Remove("Need10Dollar")

            config1.AppSettings.Settings.Remove("EnNormalCardUseMemberCheck")
            config1.AppSettings.Settings.Remove("MaxNormalCardUseMemberCheckMin")
            config1.AppSettings.Settings.Remove("EnTagMember")
            config1.AppSettings.Settings.Remove("En24HoursPay")
            config1.AppSettings.Settings.Remove("Money24Hours")
            config1.AppSettings.Settings.Remove("Money24Hours_Holday")
            config1.AppSettings.Settings.Remove("Money24Hours_2")
            config1.AppSettings.Settings.Remove("Money24Hours_Holday_2")
            config1.AppSettings.Settings.Remove("ParkID")
            config1.AppSettings.Settings.Remove("CarSpaceSensor")
            ' txtEncodingCode is removed with the others, but it is added back only when one of
            ' RadioButton9, 10 or 11 is checked.
            config1.AppSettings.Settings.Remove("txtEncodingCode")
            config1.AppSettings.Settings.Remove("RangeHours")
            config1.AppSettings.Settings.Remove("EnTwoStage")
            config1.AppSettings.Settings.Remove("StageTime1")
            config1.AppSettings.Settings.Remove("StageTime2")
            config1.AppSettings.Settings.Remove("StageMoney1")
            config1.AppSettings.Settings.Remove("StageMoney2")
            config1.AppSettings.Settings.Remove("StageMoney_Holiday1")
            config1.AppSettings.Settings.Remove("StageMoney_Holiday2")
            config1.AppSettings.Settings.Remove("EnCloneUData")
            config1.AppSettings.Settings.Remove("GateComPort")
            config1.AppSettings.Settings.Remove("CheckNoCarIn")
            config1.AppSettings.Settings.Remove("EnCheckMID")
            config1.AppSettings.Settings.Remove("EnPlateInOnlyMember")
            config1.AppSettings.Settings.Remove("MemberIngroCarSpace")
            config1.AppSettings.Settings.Remove("PayCountOneDayMaxMoney_General")
            config1.AppSettings.Settings.Remove("PayCountOneDayMaxMoney_Holiday")
            config1.AppSettings.Settings.Remove("AutoCloseMe")


            config1.AppSettings.Settings.Add("MoneyUnit", DefDepTextBox.Text)
            config1.AppSettings.Settings.Add("TimeUnit", TextBox1.Text)
            config1.AppSettings.Settings.Add("MinUseTime", TextBox2.Text)
            config1.AppSettings.Settings.Add("CrossDayAddMoney", TextBox3.Text)
            config1.AppSettings.Settings.Add("FreeMinute", TextBox4.Text)
            ' Check boxes are stored as Boolean.ToString, that is "True" or "False".
            config1.AppSettings.Settings.Add("EnSpecialFirstHour", CheckBox1.Checked.ToString)
            config1.AppSettings.Settings.Add("EnFreeBuffer", CheckBox2.Checked.ToString)
            config1.AppSettings.Settings.Add("FreeBufferHour", TextBox14.Text)
            config1.AppSettings.Settings.Add("FreeBufferMin", TextBox15.Text)
            config1.AppSettings.Settings.Add("ParkName", TextBox5.Text)
            config1.AppSettings.Settings.Add("SMS_ID", TextBox6.Text)
            config1.AppSettings.Settings.Add("SMS_PW", TextBox7.Text)

            ' ComboBox1.Text stores whatever the box shows, so text typed by hand is saved as is.
            config1.AppSettings.Settings.Add("ReaderComNum", ComboBox1.Text)

            config1.AppSettings.Settings.Add("EnNoOpenDoorComm", CheckBox3.Checked.ToString)
            config1.AppSettings.Settings.Add("EnMemberControl", CheckBox4.Checked.ToString)
            config1.AppSettings.Settings.Add("EnNormalLogInPrinter", CheckBox5.Checked.ToString)
            config1.AppSettings.Settings.Add("AutoIDLen", TextBox8.Text)

            config1.AppSettings.Settings.Add("ClearIDDay", TextBox9.Text)
            config1.AppSettings.Settings.Add("CarInMin", TextBox10.Text)
            config1.AppSettings.Settings.Add("AutoScanClient", TextBox12.Text)
            config1.AppSettings.Settings.Add("AutoScanClient2", TextBox134.Text)
            config1.AppSettings.Settings.Add("ClearPhotoDay", TextBox13.Text)

            ' gParkDay comes from the CheckBox6/CheckBox7 pair rather than from a control. It
            ' holds 0, 1, or its earlier value if neither box has been checked.
            config1.AppSettings.Settings.Add("ParkDay", gParkDay.ToString)
            config1.AppSettings.Settings.Add("ParkDayHourUnit", TextBox16.Text)
            config1.AppSettings.Settings.Add("Mobile", CheckBox13.Checked.ToString)
            config1.AppSettings.Settings.Add("AutoChar", TextBox11.Text)
            config1.AppSettings.Settings.Add("Lateness", TextBox17.Text)
            config1.AppSettings.Settings.Add("Need10Dollar", CheckBox16.Checked.ToString)

            config1.AppSettings.Settings.Add("EnNormalCardUseMemberCheck", CheckBox35.Checked.ToString)
            config1.AppSettings.Settings.Add("MaxNormalCardUseMemberCheckMin", TextBox83.Text)
            config1.AppSettings.Settings.Add("EnTagMember", CheckBox36.Checked.ToString)
            config1.AppSettings.Settings.Add("En24HoursPay", CheckBox37.Checked.ToString)
            ' Val reads the leading number and ignores the rest, so these four amounts are always
            ' saved as numbers. For example "120 NT" becomes "120", and empty or non-numeric text
            ' becomes "0".
            config1.AppSettings.Settings.Add("Money24Hours", CStr(Val(TextBox107.Text)))
            config1.AppSettings.Settings.Add("Money24Hours_Holday", CStr(Val(TextBox139.Text)))
            config1.AppSettings.Settings.Add("Money24Hours_2", CStr(Val(TextBox163.Text)))
            config1.AppSettings.Settings.Add("Money24Hours_Holday_2", CStr(Val(TextBox164.Text)))

            config1.AppSettings.Settings.Add("ParkID", TextBox109.Text)
            config1.AppSettings.Settings.Add("CarSpaceSensor", TextBox130.Text)

            config1.AppSettings.Settings.Add("RangeHours", TextBox135.Text)

            config1.AppSettings.Settings.Add("EnTwoStage", CheckBox42.Checked.ToString)

            ' Only the time of day is kept, in 24-hour form. A picker value of 2:05 PM is stored
            ' as "14:05" and the date part is dropped.
            config1.AppSettings.Settings.Add("StageTime1", DateTimePicker1.Value.ToString("HH:mm"))
            config1.AppSettings.Settings.Add("StageTime2", DateTimePicker2.Value.ToString("HH:mm"))
            config1.AppSettings.Settings.Add("StageMoney1", TextBox136.Text)
            config1.AppSettings.Settings.Add("StageMoney2", TextBox137.Text)
            config1.AppSettings.Settings.Add("StageMoney_Holiday1", TextBox150.Text)
            config1.AppSettings.Settings.Add("StageMoney_Holiday2", TextBox151.Text)

            config1.AppSettings.Settings.Add("EnCloneUData", Check_EnCloneUData.Checked.ToString)
            config1.AppSettings.Settings.Add("GateComPort", Text_GateCom.Text)

            config1.AppSettings.Settings.Add("CheckNoCarIn", Check_NoCarIn.Checked.ToString)
            config1.AppSettings.Settings.Add("EnCheckMID", Check_EnCheckMID.Checked.ToString)
            config1.AppSettings.Settings.Add("EnPlateInOnlyMember", Check_EnPlateInOnlyMember.Checked.ToString)
            config1.AppSettings.Settings.Add("MemberIngroCarSpace", Check_MemberIngroCarSpace.Checked.ToString)

            config1.AppSettings.Settings.Add("PayCountOneDayMaxMoney_General", Text_PayCountOneDayMaxMoney_General.Text)
            config1.AppSettings.Settings.Add("PayCountOneDayMaxMoney_Holiday", Text_PayCountOneDayMaxMoney_Holiday.Text)
            config1.AppSettings.Settings.Add("AutoCloseMe", Check_AutoCloseMe.Checked.ToString)

            ' The three radio buttons map to the codes "0", "1" and "2". If none is checked, the
            ' key removed above is missing from the saved file.
            If RadioButton9.Checked = True Then
                config1.AppSettings.Settings.Add("txtEncodingCode", "0")  '//BIG5
            ElseIf RadioButton10.Checked = True Then
                config1.AppSettings.Settings.Add("txtEncodingCode", "1")    '//GB2312
            ElseIf RadioButton11.Checked = True Then
                config1.AppSettings.Settings.Add("txtEncodingCode", "2")
            End If

            ' Modified writes only the settings that changed. RefreshSection drops the cached
            ' appSettings so later ConfigurationManager reads see the new file, and
            ' My.Settings.Reload refreshes the typed settings. frmMain.InitStart runs last, so
            ' anything it reads comes from the saved values.
            config1.Save(ConfigurationSaveMode.Modified)
            ConfigurationManager.RefreshSection("appSettings")
            My.Settings.Reload()
            frmMain.InitStart()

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

    ''' <summary>
    ''' CheckBox6 and CheckBox7 act as a pair: checking one clears the other and sets gParkDay to 0
    ''' or 1. Unchecking a box changes nothing, so gParkDay keeps its last value until Button1
    ''' writes it as ParkDay.
    ''' </summary>
    Private Sub CheckBox6_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox6.CheckedChanged
        If CheckBox6.Checked = True Then
            CheckBox7.Checked = False
            gParkDay = 0
        End If
    End Sub

    ''' <summary>
    ''' Mirror of the CheckBox6 handler, selecting gParkDay = 1; the check on Checked also stops the
    ''' two handlers from clearing each other in a loop.
    ''' </summary>
    Private Sub CheckBox7_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox7.CheckedChanged
        If CheckBox7.Checked = True Then
            CheckBox6.Checked = False
            gParkDay = 1
        End If
    End Sub

    Private Sub BindingNavigator1_RefreshItems(sender As System.Object, e As System.EventArgs) Handles BindingNavigator1.RefreshItems

    End Sub

    ''' <summary>
    ''' The dialog starts at the label's current color. Its result is not checked, but a cancelled
    ''' dialog leaves Color at that preset, so the label keeps its color. The label's BackColor is
    ''' the value Button2 saves as MaskColor.
    ''' </summary>
    Private Sub Label18_DoubleClick(sender As System.Object, e As System.EventArgs) Handles Label18.DoubleClick
        ColorDialog1.Color = Label18.BackColor
        ColorDialog1.ShowDialog()
        Label18.BackColor = ColorDialog1.Color
    End Sub

    ''' <summary>
    ''' Writes the second group of appSettings keys from this form's controls. It uses the same
    ''' remove-then-add pattern as Button1 for the same reason, and the same save, refresh and
    ''' InitStart sequence.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Try
            Dim config1 = System.Configuration.ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None)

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

            config1.AppSettings.Settings.Remove("EnANPR")
            config1.AppSettings.Settings.Remove("PixMin")
            config1.AppSettings.Settings.Remove("PixMax")
            config1.AppSettings.Settings.Remove("DeviationAngle")
            config1.AppSettings.Settings.Remove("RotateAngle")
            config1.AppSettings.Settings.Remove("ContrastLevel")
            config1.AppSettings.Settings.Remove("PreciseMode")
            config1.AppSettings.Settings.Remove("EnMonitorFTPClient")
            config1.AppSettings.Settings.Remove("SkypeCom")
            config1.AppSettings.Settings.Remove("SkypeServiceID")
            config1.AppSettings.Settings.Remove("OBO_Wait_Time")
            config1.AppSettings.Settings.Remove("CoinSeviceNumWarning")
            config1.AppSettings.Settings.Remove("PaperSeviceNumWarning")

            config1.AppSettings.Settings.Remove("UserFastOut")
            config1.AppSettings.Settings.Remove("MemberFastOut")

            config1.AppSettings.Settings.Remove("EnPrintWaWa")
            config1.AppSettings.Settings.Remove("Dis_QRCode_Extra")
            config1.AppSettings.Settings.Remove("VIP_DisCount_Value")
            config1.AppSettings.Settings.Remove("Discount_Max_Value")
            config1.AppSettings.Settings.Remove("QRCode_ServerIP")
            config1.AppSettings.Settings.Remove("PlateCanOut_Temp_Minute")
            config1.AppSettings.Settings.Remove("EnSpaceInfo")

            config1.AppSettings.Settings.Remove("EnKeepPlateData")
            config1.AppSettings.Settings.Remove("EnKeepPlateData_Hour")

            config1.AppSettings.Settings.Remove("EnCarOutNoEntry")
            config1.AppSettings.Settings.Remove("NoEntryTime")
            config1.AppSettings.Settings.Remove("EnPayCountOneDayMax")
            config1.AppSettings.Settings.Remove("EnLockQRCodeOnce")
            config1.AppSettings.Settings.Remove("ControlFastOutMinute")

            config1.AppSettings.Settings.Remove("EnMemLongStay")
            config1.AppSettings.Settings.Remove("MemLongStayHour")

            config1.AppSettings.Settings.Remove("PingTungCode")

            config1.AppSettings.Settings.Add("EnCapPhoto", CheckBox12.Checked.ToString)
            config1.AppSettings.Settings.Add("ShowTime", CheckBox8.Checked.ToString)
            config1.AppSettings.Settings.Add("ShowParkName", CheckBox9.Checked.ToString)
            config1.AppSettings.Settings.Add("ShowUserInfo", CheckBox11.Checked.ToString)
            config1.AppSettings.Settings.Add("EnMask", CheckBox10.Checked.ToString)
            ' ToArgb packs alpha and RGB into one signed Integer, so opaque white is stored as
            ' "-1"; Color.FromArgb of the parsed number restores the same color.
            config1.AppSettings.Settings.Add("MaskColor", Label18.BackColor.ToArgb.ToString)
            config1.AppSettings.Settings.Add("AutoTime", TextBox18.Text)
            config1.AppSettings.Settings.Add("AllowPayCoin", CheckBox15.Checked.ToString)
            config1.AppSettings.Settings.Add("CamSavePath", TextBox25.Text)
            config1.AppSettings.Settings.Add("DefaultPrinter", ComboBox2.Text)

            config1.AppSettings.Settings.Add("EnIPCam", CheckBox17.Checked.ToString)
            config1.AppSettings.Settings.Add("PhotoDay", TextBox59.Text)
            ' RadioButton1.Checked is passed as a Boolean and converted implicitly to "True" or
            ' "False", the same text that ToString gives the other check boxes.
            config1.AppSettings.Settings.Add("AnsyPhoto", RadioButton1.Checked)
            config1.AppSettings.Settings.Add("SpecialIP", TextBox60.Text)
            config1.AppSettings.Settings.Add("EneTag", CheckBox22.Checked.ToString)

            config1.AppSettings.Settings.Add("EnANPR", CheckBox27.Checked.ToString)
            config1.AppSettings.Settings.Add("PixMin", TextBox65.Text)
            config1.AppSettings.Settings.Add("PixMax", TextBox66.Text)
            config1.AppSettings.Settings.Add("DeviationAngle", TextBox67.Text)
            config1.AppSettings.Settings.Add("RotateAngle", TextBox68.Text)
            ' The selected index is stored, not the item text, so these values depend on the order
            ' of the combo boxes' items. With no selection the value stored is "-1".
            config1.AppSettings.Settings.Add("ContrastLevel", ComboBox4.SelectedIndex.ToString)
            config1.AppSettings.Settings.Add("PreciseMode", ComboBox5.SelectedIndex.ToString)
            config1.AppSettings.Settings.Add("EnMonitorFTPClient", CheckBox23.Checked.ToString)
            config1.AppSettings.Settings.Add("SkypeCom", TextBox124.Text)
            config1.AppSettings.Settings.Add("SkypeServiceID", TextBox125.Text)
            config1.AppSettings.Settings.Add("OBO_Wait_Time", TextBox138.Text)
            config1.AppSettings.Settings.Add("CoinSeviceNumWarning", TextBox140.Text)
            config1.AppSettings.Settings.Add("PaperSeviceNumWarning", TextBox141.Text)

            ' These text fields, like most here, are stored exactly as typed, empty text included.
            config1.AppSettings.Settings.Add("UserFastOut", Text_UserFastOut.Text)
            config1.AppSettings.Settings.Add("MemberFastOut", Text_MemberFastOut.Text)

            config1.AppSettings.Settings.Add("EnPrintWaWa", Check_EnPrintWaWa.Checked.ToString)
            config1.AppSettings.Settings.Add("Dis_QRCode_Extra", Text_Dis_QRCode_Extra.Text)
            config1.AppSettings.Settings.Add("VIP_DisCount_Value", Text_VIP_DisCount_Value.Text)
            config1.AppSettings.Settings.Add("Discount_Max_Value", Text_Discount_Max_Value.Text)
            config1.AppSettings.Settings.Add("QRCode_ServerIP", Text_QRCode_ServerIP.Text)
            config1.AppSettings.Settings.Add("PlateCanOut_Temp_Minute", Text_PlateCanOut_Temp_Minute.Text)
            config1.AppSettings.Settings.Add("EnSpaceInfo", Check_EnSpaceInfo.Checked.ToString)

            config1.AppSettings.Settings.Add("EnKeepPlateData", Check_EnKeepPlateData.Checked.ToString)
            config1.AppSettings.Settings.Add("EnKeepPlateData_Hour", Text_EnKeepPlateData_Hour.Text)

            config1.AppSettings.Settings.Add("EnCarOutNoEntry", Check_EnCarOutNoEntry.Checked.ToString)
            config1.AppSettings.Settings.Add("NoEntryTime", Text_NoEntryTime.Text)
            config1.AppSettings.Settings.Add("EnPayCountOneDayMax", Check_EnPayCountOneDayMax.Checked.ToString)
            config1.AppSettings.Settings.Add("EnLockQRCodeOnce", Check_EnLockQRCodeOnce.Checked.ToString)
            config1.AppSettings.Settings.Add("ControlFastOutMinute", Text_ControlFastOutMinute.Text.ToString)

            config1.AppSettings.Settings.Add("EnMemLongStay", Check_EnMemLongStay.Checked.ToString)
            config1.AppSettings.Settings.Add("MemLongStayHour", Text_MemLongStayHour.Text.ToString)

            config1.AppSettings.Settings.Add("PingTungCode", Text_PingTungCode.Text.ToString)


            ' As in Button1, the file is written only if every Add above succeeded, and the
            ' refresh steps must come before InitStart for it to see the new values.
            config1.Save(ConfigurationSaveMode.Modified)
            ConfigurationManager.RefreshSection("appSettings")
            My.Settings.Reload()
            frmMain.InitStart()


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

End Class
