Imports ZenveNo

' The settings screen (frmParam) and the tag-reader settings (frmLLRP_Setup), each opened from
' frmMain's menu: a value typed and saved comes back through frmMain.InitStart and the next Load.
Public Class ParamTests
    Public Sub New()
        TestProgram.Start()
        Shown.Clear()
        Answers.Clear()
    End Sub

    Private Function OpenParam() As frmParam
        Return OpenFromMenu(Main.ParamToolStripMenuItem, Function() Global.ZenveNo.My.MyProject.Forms.frmParam)
    End Function

    ' Presses the save button, closes the form, and opens it again.
    Private Function SaveAndReopen(ByVal f As frmParam, ByVal save As Button) As frmParam
        Press(save)
        f.Close()
        Return OpenParam()
    End Function

    ' P1: Load shows the stored settings, down to its last field (the lock-unit boxes), and lists
    ' the installed printers through WMI.
    <Fact>
    Public Sub P1_Load_ShowsSettingsAndPrinters()
        gParkName = "P1 Park"
        gContrastLevel = 2
        gMC_Array = New String() {"03", "64"}
        OnUi(Sub()
                 Dim f As frmParam = OpenParam()
                 Assert.Equal("P1 Park", f.TextBox5.Text)
                 Assert.Equal(2, f.ComboBox4.SelectedIndex)
                 Assert.Equal("True True False", f.Check_MC_03.Checked & " " & f.Check_MC_64.Checked & " " & f.Check_MC_04.Checked)
                 Assert.Equal(Drawing.Printing.PrinterSettings.InstalledPrinters.Count, f.ComboBox2.Items.Count)
                 Assert.True(f.ClientIPTextBox.ReadOnly)
                 f.Close()
             End Sub)
        Assert.Empty(Shown)
    End Sub

    ' P2: a lane PC is added and confirmed; an edit is cancelled, so the next save keeps the name;
    ' a deletion is saved.
    <Fact>
    Public Sub P2_LanePCs_AddCancelDeleteSave()
        Execute("DELETE FROM ClientData")
        OnUi(Sub()
                 Dim f As frmParam = OpenParam()
                 f.TabControl1.SelectedTab = f.TabPage1
                 f.BindingNavigatorAddNewItem.PerformClick()
                 Assert.True(f.Button10.Visible And Not f.ClientIPTextBox.ReadOnly)
                 Type(f.ClientIPTextBox, "127.0.0.9")
                 Type(f.ClientNameTextBox, "Lane 9")
                 Type(f.ClientPortTextBox, "9009")
                 Press(f.Button10)
                 Assert.False(f.Button10.Visible)
                 f.ToolStripButton3.PerformClick()
                 Type(f.ClientNameTextBox, "Changed")
                 Press(f.Button9)
                 Assert.True(f.ClientNameTextBox.ReadOnly And Not f.Button10.Visible)
                 Assert.Equal("Lane 9", f.ClientNameTextBox.Text)
                 f.UserTBindingNavigatorSaveItem.PerformClick()
                 f.Close()
             End Sub)
        Assert.Equal("Lane 9", Scalar("SELECT ClientName FROM ClientData WHERE ClientIP = '127.0.0.9'"))
        Assert.Equal(9009, CInt(Scalar("SELECT ClientPort FROM ClientData")))
        OnUi(Sub()
                 Dim f As frmParam = OpenParam()
                 f.BindingNavigatorDeleteItem.PerformClick()
                 f.UserTBindingNavigatorSaveItem.PerformClick()
                 f.Close()
             End Sub)
        Assert.Equal({"儲存成功!!", "儲存成功!!"}, Shown)
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM ClientData")))
    End Sub

    ' P3: the fee settings; only the 24-hour fees go through Val.
    <Fact>
    Public Sub P3_FeeSettings_SavedAndReloaded()
        OnUi(Sub()
                 Dim f As frmParam = OpenParam()
                 Type(f.TextBox5, "P3 Park")
                 Type(f.DefDepTextBox, "30")
                 Type(f.TextBox107, "120abc")
                 f.CheckBox7.Checked = True
                 f = SaveAndReopen(f, f.Button1)
                 Assert.Equal("P3 Park", f.TextBox5.Text)
                 Assert.Equal("120", f.TextBox107.Text)
                 Assert.True(f.CheckBox7.Checked And Not f.CheckBox6.Checked)
                 f.Close()
             End Sub)
        Assert.Equal("儲存成功!!", Shown.Single())
        Assert.Equal("P3 Park", gParkName)
        Assert.Equal(1, CInt(gParkDay))
    End Sub

    ' P4: display and recognition settings, saved by Button2 and by Button15 alike.
    <Fact>
    Public Sub P4_DisplaySettings_BothButtons()
        OnUi(Sub()
                 Dim f As frmParam = OpenParam()
                 Type(f.TextBox18, "45")
                 f.ComboBox4.SelectedIndex = 1
                 f.Label18.BackColor = Drawing.Color.Red
                 f = SaveAndReopen(f, f.Button2)
                 Assert.Equal("45", f.TextBox18.Text)
                 Assert.Equal(1, f.ComboBox4.SelectedIndex)
                 Assert.Equal(Drawing.Color.Red.ToArgb, f.Label18.BackColor.ToArgb)
                 Type(f.Text_Dis_QRCode_Extra, "1.5")
                 f = SaveAndReopen(f, f.Button15)
                 Assert.Equal("1.5", f.Text_Dis_QRCode_Extra.Text)
                 f.Close()
             End Sub)
        Assert.Equal(2, Shown.Count)
        Assert.Equal(1, CInt(gContrastLevel))
        Assert.Equal(1.5!, gDis_QRCode_Extra)
    End Sub

    ' P5: the car-space counts and every zone's free spaces go to the CarSpace table, the alert and
    ' zone settings to the file.
    <Fact>
    Public Sub P5_CarSpace_UpdatesTableAndSettings()
        Dim stored As String = Scalar("SELECT TotalSpace FROM CarSpace").ToString
        OnUi(Sub()
                 Dim f As frmParam = OpenParam()
                 f.TabControl1.SelectedTab = f.TabPage4
                 Assert.Equal(stored, f.TotalSpaceTextBox.Text)
                 Type(f.TotalSpaceTextBox, "250")
                 Type(f.TextBox19, "0912000111")
                 Press(f.Button29)
                 Type(f.TextBox118, "40")
                 Type(f.TextBox84, "12")
                 Type(f.TextBox176, "3")
                 f = SaveAndReopen(f, f.Button3)
                 Assert.Equal("0912000111", f.TextBox19.Text)
                 Assert.Equal("40", f.TextBox118.Text)
                 f.Close()
             End Sub)
        Assert.Equal("儲存成功!!", Shown.Single())
        Assert.Equal(250, CInt(Scalar("SELECT TotalSpace FROM CarSpace")))
        Assert.Equal(12, CInt(Scalar("SELECT Area1 FROM CarSpace")))
        Assert.Equal(3, CInt(Scalar("SELECT Area10 FROM CarSpace")))
        Assert.Equal("0912000111", gWarningMobile(0))
        Assert.Equal(40, CInt(gTotalAreaCarSpace(0)))
        Assert.Equal("250", CStr(CarSpaceInfo(0)))
    End Sub

    ' P6: the test SMS goes through frmMain.UpdateSMS; the WhatsApp test goes onto its queue, and
    ' frmMain's timer posts it to the WhatsApp service with the settings that choose where it goes.
    <Fact>
    Public Sub P6_TestMessages()
        gParkName = "P6"
        gWarningMobile(0) = " 0912000666 "
        gSMS_ID = "park06" : gSMS_PW = "pw"
        Dim service As New Listener
        gEnWhatsAPP_Function = True : gWhatsAPP_Service_IP = "127.0.0.1:" & service.Port : gWhatsAPP_Index = 2 : gTelegram_gid = "-1006"
        OnUi(Sub()
                 Dim f As frmParam = OpenParam()
                 Press(f.Button5)
                 f.Close()
             End Sub)
        RunQueueTimer(1500)
        Dim posted As Dictionary(Of String, Object) = PostedJson(service)
        Assert.Equal("P6  WhatsApp系統測試，請勿理會!", posted("Message"))
        Assert.Equal(2, CInt(posted("Index")))
        Assert.Equal("-1006", posted("Telegram_gid"))
        Assert.Empty(Send_WhatsAPP_Msg_Queue)
        Assert.EndsWith(vbTab & "park06" & vbTab & "0912000666" & vbTab & "0" & vbTab & "P6  簡訊系統測試，請勿理會!", Sms.SmsClient.Sent.Last())
        Assert.Empty(Shown)
    End Sub

    ' P7: the security code must be 12 hex characters (0-9, A-F) before it can be saved.
    <Fact>
    Public Sub P7_SecurityCode_RefusesBadCode()
        OnUi(Sub()
                 Dim f As frmParam = OpenParam()
                 Press(f.Button6)
                 Assert.False(f.TextBox26.ReadOnly)
                 Type(f.TextBox26, "00A1B2C3D4E")
                 Press(f.Button6)
                 Type(f.TextBox26, "00a1b2c3d4e5")
                 Press(f.Button6)
                 Press(f.Button8)
                 Type(f.TextBox26, "00A1B2C3D4E5")
                 Press(f.Button6)
                 Assert.True(f.TextBox26.ReadOnly)
                 f.ComboBox3.Text = "3"
                 f = SaveAndReopen(f, f.Button8)
                 Assert.Equal("00A1B2C3D4E5", f.TextBox26.Text)
                 f.Close()
             End Sub)
        Assert.Equal(New String() {"您確定要變更安全碼?", "安全碼字數不足..請重新檢查!!", "安全碼錯誤!! 0 - 9 , A - F",
                                   "您確定要變更此項重要參數?" & vbCrLf & "如果系統已經開始運作，請不要更改此參數!!", "安全碼尚未變更完成..無法儲存!!",
                                   "安全碼變更完成!", "您確定要變更此項重要參數?" & vbCrLf & "如果系統已經開始運作，請不要更改此參數!!",
                                   "重要設定儲存成功!!" & vbCrLf & "請重新啟動所有已經運作的程式!!"}, Shown.ToArray())
        Assert.Equal("00A1B2C3D4E5", gPinCode)
        Assert.Equal(3, CInt(gSector))
    End Sub

    ' P8: each invoice button saves its own range, picked by its Tag; the second ranges too. A
    ' count too large to store is not saved, and the save says why.
    <Fact>
    Public Sub P8_InvoiceRanges()
        OnUi(Sub()
                 Dim f As frmParam = OpenParam()
                 Type(f.TextBox89, "AB")
                 Type(f.TextBox98, "500 sheets")
                 Press(f.Button18)
                 Type(f.TextBox156, "CD")
                 Type(f.TextBox155, "9999999999")
                 Press(f.Button32)
                 Type(f.TextBox155, "20")
                 f = SaveAndReopen(f, f.Button32)
                 Assert.Equal("AB", f.TextBox89.Text)
                 Assert.Equal("500", f.TextBox98.Text)
                 Assert.Equal("CD", f.TextBox156.Text)
                 f.Close()
             End Sub)
        Assert.Equal("發票2 設定儲存成功!!", Shown(0))
        Assert.Contains("overflow", Shown(1))
        Assert.Equal("第二發票號碼1  設定儲存成功!!", Shown(2))
        Assert.Equal(500, CInt(gInvoiceCount2))
        Assert.Equal(20, CInt(gSecond_InvoiceCount1))
    End Sub

    ' P9: invoice warning count and the e-invoice company data.
    <Fact>
    Public Sub P9_InvoiceWarningAndCompany()
        OnUi(Sub()
                 Dim f As frmParam = OpenParam()
                 Type(f.TextBox108, "77")
                 Press(f.Button27)
                 Type(f.TextBox110, "P9 Company")
                 f = SaveAndReopen(f, f.Button28)
                 Assert.Equal("77", f.TextBox108.Text)
                 Assert.Equal("P9 Company", f.TextBox110.Text)
                 f.Close()
             End Sub)
        Assert.Equal(New String() {"發票警訊張數儲存成功!!", "電子發票相關參數儲存成功!!"}, Shown.ToArray())
        Assert.Equal("P9 Company", sMainCompanyName)
    End Sub

    ' P10: the allowed remote IPs are trimmed; the lane names are kept.
    <Fact>
    Public Sub P10_RemoteAllowList()
        OnUi(Sub()
                 Dim f As frmParam = OpenParam()
                 Type(f.TextBox29, " 10.0.0.5 ")
                 Type(f.TextBox142, "East gate")
                 f = SaveAndReopen(f, f.Button12)
                 Assert.Equal("10.0.0.5", f.TextBox29.Text)
                 Assert.Equal("East gate", f.TextBox142.Text)
                 f.Close()
             End Sub)
        Assert.Equal("允許遠端連線設定成功!!", Shown.Single())
        Assert.Equal("10.0.0.5", gAccpet(0))
    End Sub

    ' P11: e-payment switches and FTP, and the FTP-client monitoring switch.
    <Fact>
    Public Sub P11_EPaymentAndFtpMonitor()
        OnUi(Sub()
                 Dim f As frmParam = OpenParam()
                 f.CheckBox18.Checked = Not gEnIPass
                 Type(f.TextBox126, " ftp.example ")
                 Press(f.Button13)
                 f.CheckBox23.Checked = Not gEnMonitorFTPClient
                 Dim wanted As Boolean = f.CheckBox23.Checked
                 f = SaveAndReopen(f, f.Button14)
                 Assert.Equal("ftp.example", f.TextBox126.Text)
                 Assert.Equal(wanted, f.CheckBox23.Checked)
                 f.Close()
             End Sub)
        Assert.Equal(New String() {"電子金流設定儲存成功!!", "儲存成功!!"}, Shown.ToArray())
        Assert.Equal("ftp.example", gEPayFTP_IP)
    End Sub

    ' P12: camera settings need a "w*h" display size; plate rules keep PlateInCount in 1..6.
    <Fact>
    Public Sub P12_CamerasAndPlateRules()
        gIPCamURL(0) = "before"
        OnUi(Sub()
                 Dim f As frmParam = OpenParam()
                 Type(f.TextBox61, "http://cam1")
                 f.ComboBox6.Text = "800"
                 Press(f.Button17)
                 Assert.Equal("before", gIPCamURL(0))
                 f.ComboBox6.Text = "800*600"
                 Press(f.Button17)
                 f.Combo_PlateInCount.Text = "9"
                 f = SaveAndReopen(f, f.Button30)
                 Assert.Equal("http://cam1", f.TextBox61.Text)
                 Assert.Equal("800*600", f.ComboBox6.Text)
                 Assert.Equal("1", f.Combo_PlateInCount.Text)
                 f.Close()
             End Sub)
        Assert.Equal(3, Shown.Count)
        Assert.Equal("儲存成功!!", Shown(1))
        Assert.Equal("車牌辨識相關參數儲存成功!!", Shown(2))
        Assert.Equal(600, CInt(gANPR_Monitor_Size(1)))
    End Sub

    ' P13: the lock-unit settings; with no COM port, as on a new install, the box is empty, a
    ' wrong safety code is refused and the right one sends the frame to the lock-unit server
    ' through frmMain.Local_MC_Down; with a port the manual commands go onto gCMC_Send_Queue.
    <Fact>
    Public Sub P13_LockUnits_SettingsAndCommands()
        gCMC_Send_Queue.Clear()
        gCMC_ForceControl.Clear()
        gCMC_Com = 0
        Dim server As New Listener
        Dim port As Integer = server.Port
        OnUi(Sub()
                 Dim f As frmParam = OpenParam()
                 f.Check_MC_03.Checked = True
                 Type(f.Text_MC_ServerIP, "127.0.0.1:" & port)
                 f = SaveAndReopen(f, f.Button31)
                 Assert.True(f.Check_MC_03.Checked)
                 Assert.Equal("", f.Text_CMC_Com.Text)
                 f.ComboBox7.Text = "01"
                 f.TextBox165.Text = "0000"
                 Press(f.Button37)
                 Press(f.Button41)
                 f.TextBox165.Text = "9135"
                 Press(f.Button37)
                 f.Text_CMC_Com.Text = "3"
                 Press(f.Button37)
                 Press(f.Button45)
                 Assert.True(gCMC_ForceControl.Contains("01"))
                 Press(f.Button43)
                 Assert.False(gCMC_ForceControl.Contains("01"))
                 f.Close()
             End Sub)
        Assert.Equal("127.0.0.1:" & port, gMC_ServerIP)
        Assert.Equal(SendCMC_Common("01", "ForceDown"), gCMC_Send_Queue.Dequeue())
        Assert.Equal(SendCMC_Common("01", "Normal"), gCMC_Send_Queue.Dequeue())
        Assert.Empty(gCMC_Send_Queue)
        Assert.Equal(New String() {"限制機構相關參數儲存成功!!", "安全密碼錯誤，請重新操作。", "已將降下封包傳送至編號 01 的限制機構。"}, Shown.ToArray())
        Assert.Equal(CSendStringCMC(SendCMC_Common("01", "ForceDown")), server.Received())
    End Sub

    ' P14: the two discount switches exclude each other; the partner-store list saves its rows.
    <Fact>
    Public Sub P14_EDiscountRulesAndStoreList()
        Execute("DELETE FROM EIDiscount_Store")
        OnUi(Sub()
                 Dim f As frmParam = OpenParam()
                 f.Check_En_EDiscount_Mutile.Checked = True
                 f.Check_En_EDiscount.Checked = True
                 Assert.False(f.Check_En_EDiscount_Mutile.Checked)
                 Type(f.Text_EDisCount_Time, " 30 ")
                 Press(f.Button36)
                 Dim row As DataRowView = CType(f.EIDiscount_StoreBindingSource.AddNew(), DataRowView)
                 row("StoreID") = "S01"
                 row("StoreName") = "Store One"
                 f.EIDiscount_StoreBindingNavigatorSaveItem.PerformClick()
                 f.Close()
             End Sub)
        Assert.Equal(New String() {"電子發票特約折抵設定儲存成功!!", "儲存成功!!"}, Shown.ToArray())
        Assert.True(gEn_EInvoice_DisCount And Not gEn_EInvoice_DisCount_Mutile)
        Assert.Equal("30", CStr(gEDisCount_Time_Unit))
        Assert.Equal("Store One", Scalar("SELECT StoreName FROM EIDiscount_Store WHERE StoreID = 'S01'"))
        OnUi(Sub()
                 Dim f As frmParam = OpenParam()
                 Assert.Equal("S01", f.EIDiscount_StoreDataGridView.Rows(0).Cells(1).Value)
                 f.Close()
             End Sub)
    End Sub

    ' P15: local e-invoice service, partner settings and EV charging.
    <Fact>
    Public Sub P15_LocalServicePartnerAndCharging()
        OnUi(Sub()
                 Dim f As frmParam = OpenParam()
                 Type(f.Text_AutoFinalCheck, "10min")
                 Press(f.Button39)
                 Type(f.Text_IgnoreSN1, "KEY-1")
                 Press(f.Button40)
                 Type(f.Text_EVC_MoneyUnit, "15")
                 f = SaveAndReopen(f, f.Button44)
                 Assert.Equal("10", f.Text_AutoFinalCheck.Text)
                 Assert.Equal("KEY-1", f.Text_IgnoreSN1.Text)
                 Assert.Equal("15", f.Text_EVC_MoneyUnit.Text)
                 f.Close()
             End Sub)
        Assert.Equal(New String() {"本地端電子發票/帳務 服務相關參數儲存成功!!", "特約相關設定儲存成功!!", "充電樁相關設定儲存成功!!"}, Shown.ToArray())
        Assert.Equal("KEY-1", gIgnoreSN1)
    End Sub

    ' P16: the zone-totals lock toggles the ten zone boxes and its caption.
    <Fact>
    Public Sub P16_ZoneTotalsLock()
        OnUi(Sub()
                 Dim f As frmParam = OpenParam()
                 Assert.True(f.TextBox171.ReadOnly)
                 Press(f.Button29)
                 Assert.False(f.TextBox171.ReadOnly)
                 Assert.Equal("鎖定分區全部車位數", f.Button29.Text)
                 Press(f.Button29)
                 Assert.True(f.TextBox118.ReadOnly)
                 Assert.Equal("設定分區全部車位數", f.Button29.Text)
                 f.Close()
             End Sub)
    End Sub

    ' L1: the tag-reader settings are shown and saved; a reset time of 0 is stored as 1.
    <Fact>
    Public Sub L1_LLRPSetup_ShowAndSave()
        gReaderIP1 = "192.168.1.50"
        OnUi(Sub()
                 Dim f As frmLLRP_Setup = OpenFromMenu(Main.LLRPSetupToolStripMenuItem, Function() Global.ZenveNo.My.MyProject.Forms.frmLLRP_Setup)
                 Dim ip As Control = f.Controls.Find("text_IP", True)(0)
                 Assert.Equal("192.168.1.50", ip.Text)
                 Type(ip, "192.168.1.60")
                 Type(f.Controls.Find("TextBox2", True)(0), "0")
                 f.Button1.PerformClick()
                 f.Close()
             End Sub)
        Assert.Equal("儲存成功!!", Shown.Single())
        Assert.Equal("192.168.1.60", gReaderIP1)
        Assert.Equal(1, CInt(gResetTagTimeMin))
    End Sub
End Class
