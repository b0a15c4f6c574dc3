Imports ZenveNo

' frmMain's hand-offs: the settings read back by InitStart, the lane PCs, SMS and the lock units.
Public Class MainTests
    Public Sub New()
        TestProgram.Start()
    End Sub

    ' S1: values saved to the config file come back in their globals after InitStart, with the
    ' keys' own spellings and array indexes; a value that doesn't fit leaves its global alone.
    <Fact>
    Public Sub S1_InitStart_ReadsSavedSettings()
        gTimeUnit = 30
        SaveSettings("MoneyUnit", "12.5", "TimeUnit", "", "EnSpecialFirstHour", "True", "ParkName", "中正停車場",
                     "TotalAreaCraSpace3", "40", "AcceptIP2", "127.0.0.2", "MC_EnString", "01,05,64,")
        Try
            OnUi(Sub() Main.InitStart())
            Assert.Equal(12.5F, gMoneyUnit)
            Assert.Equal(30, gTimeUnit)
            Assert.True(gEnSpecialFirstHour)
            Assert.Equal("中正停車場", gParkName)
            Assert.Equal(40, gTotalAreaCarSpace(2))
            Assert.Equal("127.0.0.2", gAccpet(1))
            Assert.Equal({"01", "05", "64"}, gMC_Array)
        Finally
            SaveSettings("MoneyUnit", Nothing, "TimeUnit", Nothing, "EnSpecialFirstHour", Nothing, "ParkName", Nothing,
                         "TotalAreaCraSpace3", Nothing, "AcceptIP2", Nothing, "MC_EnString", Nothing)
        End Try
    End Sub

    ' MOD1: InitStart reads the stored car-space counts; a change is written to CarSpace and its
    ' SpaceData line reaches the lane PC of a ClientData row (connected by InitStart); the
    ' special-area count likewise; a low-space warning reaches the WhatsApp service.
    <Fact>
    Public Sub MOD1_CalCarSpace_ReachesLanePC()
        Execute("UPDATE CarSpace SET TotalSpace = 100, NormalUse = 10, MemberUse = 0, HoldSpace = 0, Area1 = 5")
        Dim lane As New Listener
        Dim service As New Listener
        Execute("DELETE FROM ClientData")
        Execute("INSERT INTO ClientData (ClientIP, ClientName, ClientPort) VALUES ('127.0.0.1', 'Lane1', @p0)", lane.Port)
        OnUi(Sub() Main.InitStart())
        Try
            gParkDay = 0
            gSQLMemberInCount = 3
            gParkName = "MOD1" : gMinCarSpace = 90 : gSendWarningTiming = 0 : gCarInRangeCount = 1000
            Cal_CarSpace(1, 0)
            Cal_CarSpace_Special(1, 1)
            Assert.Equal(11, CInt(Scalar("SELECT NormalUse FROM CarSpace")))
            Assert.Equal(3, CInt(Scalar("SELECT MemberUse FROM CarSpace")))
            Assert.Equal(4, CInt(Scalar("SELECT Area1 FROM CarSpace")))
        Finally
            Execute("DELETE FROM ClientData")
            OnUi(Sub() Main.InitStart())
        End Try
        Dim sent As String = System.Text.Encoding.UTF8.GetString(lane.Received())
        Assert.StartsWith("SpaceData?100?3?11?計次制收費限當天?0?5?", sent)
        Assert.Contains("SpaceDataSpecial?100?3?11?計次制收費限當天?0?4?", sent)
        gEnWhatsAPP_Function = True : gWhatsAPP_Service_IP = "127.0.0.1:" & service.Port
        RunQueueTimer(1500)
        Assert.StartsWith("MOD1 車位數低於警示數值，僅剩餘：86個空車位", PostedJson(service)("Message").ToString)
    End Sub

    ' frmMain's timer writes a queued lock-unit frame's bytes to the lock units' port, COM<CMC_Com>
    ' (a name that Mono opens in the working directory: here a link to a pseudo-terminal).
    <Fact>
    Public Sub CMCQueue_FrameGoesToThePort()
        Dim slave As String = Nothing
        Dim master As Integer = PseudoTerminal.Open(slave)
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "zenveno-com-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(folder)
        PseudoTerminal.symlink(slave, IO.Path.Combine(folder, "COM7"))
        Dim before As String = Environment.CurrentDirectory
        Environment.CurrentDirectory = folder
        Try
            gCMC_Com = 7
            gCMC_Send_Queue.Clear()
            gCMC_Send_Queue.Enqueue(SendCMC_Common("02", "ForceUp"))
            RunQueueTimer(1500)
            Assert.Empty(gCMC_Send_Queue)
            Dim frame() As Byte = CSendStringCMC(SendCMC_Common("02", "ForceUp"))
            Dim buffer(63) As Byte
            Assert.Equal(frame.Length, PseudoTerminal.read(master, buffer, New IntPtr(buffer.Length)).ToInt32())
            Assert.Equal(frame, buffer.Take(frame.Length))
        Finally
            gCMC_Com = 0
            Environment.CurrentDirectory = before
            PseudoTerminal.close(master)
            IO.Directory.Delete(folder, True)
        End Try
    End Sub

    ' UpdateSMS hands the message and the account to the SMS gateway's client.
    <Fact>
    Public Sub UpdateSMS_SendsWithTheAccount()
        gSMS_ID = "park01" : gSMS_PW = "secret"
        Main.UpdateSMS("0912345678", "簡訊系統測試", 0)
        Assert.EndsWith(vbTab & "park01" & vbTab & "0912345678" & vbTab & "0" & vbTab & "簡訊系統測試", Sms.SmsClient.Sent.Last())
    End Sub

    ' Local_MC_Down and Local_MC_Up send the unit's force-down / force-up frame to the lock-unit
    ' server at MC_ServerIP.
    <Fact>
    Public Sub LocalMC_SendsFramesToTheServer()
        Dim down As New Listener
        gMC_ServerIP = "127.0.0.1:" & down.Port
        Main.Local_MC_Down("03")
        Assert.Equal(CSendStringCMC(SendCMC_Common("03", "ForceDown")), down.Received())
        Dim up As New Listener
        gMC_ServerIP = "127.0.0.1:" & up.Port
        Main.Local_MC_Up("03")
        Assert.Equal(CSendStringCMC(SendCMC_Common("03", "ForceUp")), up.Received())
        Assert.NotEqual(down.Received(), up.Received())
    End Sub
End Class
