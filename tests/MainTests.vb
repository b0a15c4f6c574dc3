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

    ' MOD1: a car-space change is written to CarSpace and its SpaceData line reaches the lane PC
    ' of a ClientData row (connected by InitStart); the special-area count likewise.
    <Fact>
    Public Sub MOD1_CalCarSpace_ReachesLanePC()
        Execute("DELETE FROM CarSpace")
        Execute("INSERT INTO CarSpace VALUES (100, 10, 0, 0, 5, 0, 0, 0, 0, 0, 0, 0, 0, 0)")
        Dim lane As New Listener
        Execute("DELETE FROM ClientData")
        Execute("INSERT INTO ClientData (ClientIP, ClientName, ClientPort) VALUES ('127.0.0.1', 'Lane1', @p0)", lane.Port)
        OnUi(Sub() Main.InitStart())
        Try
            gParkDay = 0
            CarSpaceInfo(0) = 100 : CarSpaceInfo(1) = 10 : CarSpaceInfo(3) = 0
            gSQLMemberInCount = 3
            gSpecialCarSpace(0) = 5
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
