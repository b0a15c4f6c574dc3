''' <summary>
''' Starts the program and holds the shared settings as the main window, with the other forms opened
''' inside it. Load sets the log sources and folders, checks the licence, then runs InitStart
''' (appSettings into globals, car-space counts, lane connections, the shared SQL connection),
''' ReadParam (fee table) and ReLoadStore (store keys), and only then starts Timer1. Each Timer1
''' tick empties the WhatsApp queues and sends one lock-unit frame, so messages that other routines
''' queue go out from this window's thread. InitStart, ReadParam and ReLoadStore are public so that
''' settings screens can reload after a save, and the menu items open their forms through ShowChild,
''' which applies FitBindings to a form that is not already showing.
''' </summary>
Public Class frmMain

    ''' <summary>
    ''' The order matters: the log sources are set before anything can write an entry, and the
    ''' licence is checked before any setting, table or lane connection is touched, so a start
    ''' without a licence opens nothing.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The language comes from the current culture (kernel32's GetSystemDefaultLangID is
        ' Windows only); 1028 (zh-TW) gives "CHT".
        CheckLanguage(System.Globalization.CultureInfo.CurrentCulture.LCID)
        ' EventLog.WriteEntry throws without a Source, and CheckKeyPro and the routines log there.
        EvLog.Source = "ZenveNo"
        ' Each EventLog component needs its own Source, and the two names keep the entries of
        ' EvLog and EvLog_LS apart in the log.
        EvLog_LS.Source = "ZenveNo_LS"
        ' The folders beside the program that the snapshots (PhotoIn) and the open-data file
        ' (Report) are written to.
        IO.Directory.CreateDirectory(IO.Path.Combine(Application.StartupPath, "PhotoIn"))
        ' CreateDirectory does nothing when the folder already exists, so creating both folders on
        ' every start is harmless.
        IO.Directory.CreateDirectory(IO.Path.Combine(Application.StartupPath, "Report"))

        ' Without a valid licence the program ends, as CheckKeyPro's messages say.
        CheckKeyPro()
        ' gHasKeyPro is set by CheckKeyPro. Exit Sub after Close keeps InitStart, the table reads
        ' and the timer from running, so no globals are filled and no sockets are opened.
        If gHasKeyPro = False Then
            Me.Close()
            Exit Sub
        End If
        ' InitStart runs first because it sets gConnectString and the other globals. ReadParam and
        ' ReLoadStore then refill the fee and store lists from the database.
        InitStart()
        ReadParam()
        ReLoadStore()
        ' The timer starts last, so the queues are sent only after gEnWhatsAPP_Function,
        ' gWhatsAPP_Service_IP and gCMC_Com have been read.
        Timer1.Start()
    End Sub

    ' Takes the queued WhatsApp messages and lock-unit frames off their queues.
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        ' Within a tick both WhatsApp queues are emptied completely, then at most one lock-unit
        ' frame goes to the serial port. A long frame queue therefore drains at one frame per
        ' timer interval.
        SendWhatsAPP()
        SendCMC()
    End Sub

    ' frmParam's test message and Cal_CarSpace's warnings go, when EnWhatsAPP_Function is on, to the
    ' WhatsApp service at WhatsAPP_Service_IP: JSON with the text and the settings that choose where
    ' it goes.
    Private Sub SendWhatsAPP()
        ' The plain message queue is handled before the state-warning queue, and each is emptied
        ' in full before the loop moves on. The queues are non-generic, so each item is turned
        ' into text with ToString.
        For Each q As Queue In {Send_WhatsAPP_Msg_Queue, Send_WhatsAPP_StateWarning_Msg_Queue}
            Do While q.Count > 0
                ' JavaScriptSerializer writes the dictionary as one JSON object with the keys
                ' Index, Telegram_gid and Message. The first two are the values InitStart read
                ' from WhatsAPP_Index and Telegram_gid.
                Dim message As New Dictionary(Of String, Object) From {{"Index", gWhatsAPP_Index}, {"Telegram_gid", gTelegram_gid}, {"Message", q.Dequeue().ToString}}
                If gEnWhatsAPP_Function Then useHttpClient_Post_SpaceInfo("http://" & gWhatsAPP_Service_IP & "/", New Web.Script.Serialization.JavaScriptSerializer().Serialize(message))
            Loop
        Next
    End Sub

    ' One queued lock-unit frame a tick goes as its bytes to the lock units' serial port,
    ' COM<CMC_Com> (0: none, and the frames wait); a failure is logged and the frame dropped.
    Private Sub SendCMC()
        ' A zero port number keeps the frames queued, and an empty queue skips the port entirely,
        ' so the port is opened only when there is something to write.
        If gCMC_Com = 0 OrElse gCMC_Send_Queue.Count = 0 Then Exit Sub
        Try
            ' The frame leaves the queue before the port is opened, which is why a port that
            ' cannot be opened costs that frame.
            Dim bytes() As Byte = CSendStringCMC(gCMC_Send_Queue.Dequeue())
            ' The port is opened and closed for each frame at 9600 baud, with SerialPort's
            ' defaults for the rest (8 data bits, no parity, one stop bit). Using closes the port
            ' even when Write throws.
            Using port As New IO.Ports.SerialPort("COM" & gCMC_Com, 9600)
                port.Open()
                port.Write(bytes, 0, bytes.Length)
            End Using
        Catch ex As Exception
            EvLog.WriteEntry("SendCMC Error = " & ex.Message.ToString)
        End Try
    End Sub

    ' Reads the settings into the program's globals; the settings screens call it after each save.
    ' An absent key, or a value that does not convert to the global's type, leaves the global as it is.
    Public Sub InitStart()
        ' The connection string is read first because the SqlConnection1 step at the end of this
        ' method uses it.
        gConnectString = My.Settings.CDConnectionString
        ' The saved file itself: under Mono ConfigurationManager.RefreshSection does nothing, so
        ' ConfigurationManager.AppSettings would keep the values of its first read.
        savedSettings = System.Configuration.ConfigurationManager.OpenExeConfiguration(System.Configuration.ConfigurationUserLevel.None).AppSettings.Settings

        ' written by frmParam.ClientsFeesDisplay.vb
        ReadKey("MoneyUnit", gMoneyUnit)
        ReadKey("TimeUnit", gTimeUnit)
        ReadKey("MinUseTime", gMinUseTime)
        ReadKey("CrossDayAddMoney", gCrossDayAddMoney)
        ReadKey("FreeMinute", gFreeMinute)
        ReadKey("EnSpecialFirstHour", gEnSpecialFirstHour)
        ReadKey("EnFreeBuffer", gEnFreeBuffer)
        ReadKey("FreeBufferHour", gFreeBufferHour)
        ReadKey("FreeBufferMin", gFreeBufferMin)
        ReadKey("ParkName", gParkName)
        ReadKey("SMS_ID", gSMS_ID)
        ReadKey("SMS_PW", gSMS_PW)
        ReadKey("ReaderComNum", gReaderComNum)
        ReadKey("EnNoOpenDoorComm", gEnNoOpenDoorComm)
        ReadKey("EnMemberControl", gEnMemberControl)
        ReadKey("EnNormalLogInPrinter", gEnNormalLogInPrinter)
        ReadKey("AutoIDLen", gAutoIDLen)
        ReadKey("ClearIDDay", gClearIDDay)
        ReadKey("CarInMin", gCarInMin)
        ReadKey("AutoScanClient", gAutoScanClient)
        ReadKey("AutoScanClient2", gAutoScanClient2)
        ReadKey("ClearPhotoDay", gClearPhotoDay)
        ReadKey("ParkDay", gParkDay)  ' "0"/"1"
        ReadKey("ParkDayHourUnit", gParkDayHourUnit)
        ReadKey("Mobile", gMobile)
        ReadKey("AutoChar", gAutoChar)
        ReadKey("Lateness", gLateness)
        ReadKey("Need10Dollar", gNeed10Dollar)
        ReadKey("EnNormalCardUseMemberCheck", gEnNormalCardUseMemberCheck)
        ReadKey("MaxNormalCardUseMemberCheckMin", gMaxNormalCardUseMemberCheckMin)
        ReadKey("EnTagMember", gEnTagMember)
        ReadKey("En24HoursPay", gEn24HoursPay)
        ReadKey("Money24Hours", gMoney24Hours)
        ReadKey("Money24Hours_Holday", gMoney24Hours_Holday)
        ReadKey("Money24Hours_2", gMoney24Hours_2)
        ReadKey("Money24Hours_Holday_2", gMoney24Hours_Holday_2)
        ReadKey("ParkID", gParkID)
        ReadKey("CarSpaceSensor", gCarSpaceSensor)
        ReadKey("RangeHours", gRangeHours)
        ReadKey("EnTwoStage", gEnTwoStage)
        ' StageTime1/2 are saved as "HH:mm"; the Date overload gives today's date at that time.
        ReadKey("StageTime1", gStageTime1)
        ReadKey("StageTime2", gStageTime2)
        ReadKey("StageMoney1", gStageMoney1)
        ReadKey("StageMoney2", gStageMoney2)
        ReadKey("StageMoney_Holiday1", gStageMoney_Holiday1)
        ReadKey("StageMoney_Holiday2", gStageMoney_Holiday2)
        ReadKey("EnCloneUData", gEnCloneUData)
        ReadKey("GateComPort", gGateComPort)
        ReadKey("CheckNoCarIn", gCheckNoCarIn)
        ReadKey("EnCheckMID", gEnCheckMID)
        ReadKey("EnPlateInOnlyMember", gEnPlateInOnlyMember)
        ReadKey("MemberIngroCarSpace", gMemberIngroCarSpace)
        ReadKey("PayCountOneDayMaxMoney_General", gPayCountOneDayMaxMoney_General)
        ReadKey("PayCountOneDayMaxMoney_Holiday", gPayCountOneDayMaxMoney_Holiday)
        ReadKey("AutoCloseMe", gAutoCloseMe)
        ReadKey("txtEncodingCode", gtxtEncodingCode)
        ReadKey("EnCapPhoto", gEnCapPhoto)
        ReadKey("ShowTime", gShowTime)
        ReadKey("ShowParkName", gShowParkName)
        ReadKey("ShowUserInfo", gShowUserInfo)
        ReadKey("EnMask", gEnMask)
        ReadKey("MaskColor", gMaskColor)  ' signed ARGB
        ReadKey("AutoTime", gAutoTime)
        ReadKey("AllowPayCoin", gAllowPayCoin)
        ReadKey("CamSavePath", gCamSavePath)
        ReadKey("DefaultPrinter", gDefaultPrinter)
        ReadKey("EnIPCam", gEnIPCam)
        ReadKey("PhotoDay", gPhotoDay)
        ReadKey("AnsyPhoto", gAnsyPhoto)
        ReadKey("SpecialIP", gSpecialIP)
        ReadKey("EneTag", gEneTag)
        ReadKey("EnANPR", gEnANPR)
        ReadKey("PixMin", gPixMin)
        ReadKey("PixMax", gPixMax)
        ReadKey("DeviationAngle", gDeviationAngle)
        ReadKey("RotateAngle", gRotateAngle)
        ReadKey("ContrastLevel", gContrastLevel)
        ReadKey("PreciseMode", gPreciseMode)
        ReadKey("EnMonitorFTPClient", gEnMonitorFTPClient)
        ReadKey("SkypeCom", gSkypeCom)
        ReadKey("SkypeServiceID", gSkypeServiceID)
        ReadKey("OBO_Wait_Time", gOBO_Wait_Time)
        ReadKey("CoinSeviceNumWarning", gCoinSeviceNumWarning)
        ReadKey("PaperSeviceNumWarning", gPaperSeviceNumWarning)
        ReadKey("UserFastOut", gUserFastOut)
        ReadKey("MemberFastOut", gMemberFastOut)
        ReadKey("EnPrintWaWa", gEnPrintWaWa)
        ReadKey("Dis_QRCode_Extra", gDis_QRCode_Extra)
        ReadKey("VIP_DisCount_Value", gVIP_DisCount_Value)
        ReadKey("Discount_Max_Value", gDiscount_Max_Value)
        ReadKey("QRCode_ServerIP", gQRCode_ServerIP)
        ReadKey("PlateCanOut_Temp_Minute", gPlateCanOut_Temp_Minute)
        ReadKey("EnSpaceInfo", gEnSpaceInfo)
        ReadKey("EnKeepPlateData", gEnKeepPlateData)
        ReadKey("EnKeepPlateData_Hour", gEnKeepPlateData_Hour)
        ReadKey("EnCarOutNoEntry", gEnCarOutNoEntry)
        ReadKey("NoEntryTime", gNoEntryTime)
        ReadKey("EnPayCountOneDayMax", gEnPayCountOneDayMax)
        ReadKey("EnLockQRCodeOnce", gEnLockQRCodeOnce)
        ReadKey("ControlFastOutMinute", gControlFastOutMinute)
        ReadKey("EnMemLongStay", gEnMemLongStay)
        ReadKey("MemLongStayHour", gMemLongStayHour)
        ReadKey("PingTungCode", gPingTungCode)

        ' written by frmParam.CamerasInvoicesLocks.vb and frmParam.DiscountsServicesCharging.vb
        ReadKey("Second_InvoiceNum1", gSecond_InvoiceNum1)
        ReadKey("Second_InvoiceCount1", gSecond_InvoiceCount1)
        ReadKey("Second_InvoiceNum2", gSecond_InvoiceNum2)
        ReadKey("Second_InvoiceCount2", gSecond_InvoiceCount2)
        ReadKey("Second_InvoiceNum3", gSecond_InvoiceNum3)
        ReadKey("Second_InvoiceCount3", gSecond_InvoiceCount3)
        ReadKey("Second_InvoiceNum4", gSecond_InvoiceNum4)
        ReadKey("Second_InvoiceCount4", gSecond_InvoiceCount4)

        ' written by frmParam.DiscountsServicesCharging.vb
        ReadKey("En_EInvoice_DisCount", gEn_EInvoice_DisCount)
        ReadKey("EDisCount_Time_Unit", gEDisCount_Time_Unit)
        ReadKey("EDisCount_Money_Unit", gEDisCount_Money_Unit)
        ReadKey("EDisCount_Max_Unit", gEDisCount_Max_Unit)
        ReadKey("En_EInvoice_DisCount_Mutile", gEn_EInvoice_DisCount_Mutile)
        ReadKey("IsLocalEInvoice", gIsLocalEInvoice)
        ReadKey("AutoFinalCheck", gAutoFinalCheck)
        ReadKey("EnNonMemberPayLog", gEnNonMemberPayLog)
        ReadKey("IgnoreSN1", gIgnoreSN1)
        ReadKey("IgnoreSN2", gIgnoreSN2)
        ReadKey("IgnoreSN3", gIgnoreSN3)
        ReadKey("IgnoreSN4", gIgnoreSN4)
        ReadKey("IgnoreSN5", gIgnoreSN5)
        ReadKey("CanDiscountUp", gCanDiscountUp)
        ReadKey("EnEVC_CarSpace_Charge", gEnEVC_CarSpace_Charge)
        ReadKey("EVC_MoneyUnit", gEVC_MoneyUnit)
        ReadKey("EVC_TimeUnit", gEVC_TimeUnit)
        ReadKey("EVC_MinUseTime", gEVC_MinUseTime)
        ReadKey("EVC_Hour_Money", gEVC_Hour_Money)

        ' written by frmParam.CarSpaceAndKeySettings.vb
        ReadKey("WarningMobile0", gWarningMobile(0))
        ReadKey("WarningMobile1", gWarningMobile(1))
        ReadKey("WarningMobile2", gWarningMobile(2))
        ReadKey("SendWarningTiming", gSendWarningTiming)
        ReadKey("CheckLogIn", gCheckLogIn)
        ReadKey("UserID", gUserID)
        ReadKey("UserPW", gUserPW)
        ' The keys say "Cra", the global "Car"; key n is index n-1.
        ReadKey("TotalAreaCraSpace1", gTotalAreaCarSpace(0))
        ReadKey("TotalAreaCraSpace2", gTotalAreaCarSpace(1))
        ReadKey("TotalAreaCraSpace3", gTotalAreaCarSpace(2))
        ReadKey("TotalAreaCraSpace4", gTotalAreaCarSpace(3))
        ReadKey("TotalAreaCraSpace5", gTotalAreaCarSpace(4))
        ReadKey("TotalAreaCraSpace6", gTotalAreaCarSpace(5))
        ReadKey("TotalAreaCraSpace7", gTotalAreaCarSpace(6))
        ReadKey("TotalAreaCraSpace8", gTotalAreaCarSpace(7))
        ReadKey("TotalAreaCraSpace9", gTotalAreaCarSpace(8))
        ReadKey("TotalAreaCraSpace10", gTotalAreaCarSpace(9))
        ReadKey("EnWhatsAPP_Function", gEnWhatsAPP_Function)
        ReadKey("WhatsAPP_Service_IP", gWhatsAPP_Service_IP)
        ReadKey("MinCarSpace", gMinCarSpace)
        ReadKey("CarInMinRange", gCarInMinRange)
        ReadKey("CarInRangeCount", gCarInRangeCount)
        ReadKey("Led_LighBoxCom", gLed_LighBoxCom)
        ReadKey("Led_DayBright", gLed_DayBright)
        ReadKey("Led_NightBright", gLed_NightBright)
        ReadKey("Telegram_gid", gTelegram_gid)
        ReadKey("WhatsAPP_Index", gWhatsAPP_Index)
        ReadKey("PinCode", gPinCode)
        ReadKey("Sector", gSector)
        ReadKey("InvoiceNum", gInvoiceNum)
        ReadKey("InvoiceCount", gInvoiceCount)
        ReadKey("InvoiceNum2", gInvoiceNum2)
        ReadKey("InvoiceCount2", gInvoiceCount2)
        ReadKey("InvoiceNum3", gInvoiceNum3)
        ReadKey("InvoiceCount3", gInvoiceCount3)
        ReadKey("InvoiceNum4", gInvoiceNum4)
        ReadKey("InvoiceCount4", gInvoiceCount4)
        ReadKey("InvoiceNum5", gInvoiceNum5)
        ReadKey("InvoiceCount5", gInvoiceCount5)
        ReadKey("InvoiceNum6", gInvoiceNum6)
        ReadKey("InvoiceCount6", gInvoiceCount6)
        ReadKey("InvoiceNum7", gInvoiceNum7)
        ReadKey("InvoiceCount7", gInvoiceCount7)
        ReadKey("InvoiceNum8", gInvoiceNum8)
        ReadKey("InvoiceCount8", gInvoiceCount8)
        ReadKey("InvoiceNum9", gInvoiceNum9)
        ReadKey("InvoiceCount9", gInvoiceCount9)
        ReadKey("InvoiceNum10", gInvoiceNum10)
        ReadKey("InvoiceCount10", gInvoiceCount10)

        ' written by frmParam.CamerasInvoicesLocks.vb
        ReadKey("EnPhotoIPCam1", gEnPhotoIPCam(0))
        ReadKey("IPCamURL1", gIPCamURL(0))
        ReadKey("IPCamID1", gIPCamID(0))
        ReadKey("IPCamPW1", gIPCamPW(0))
        ReadKey("IPCamFrameRate1", gIPCamFrameRate(0))
        ReadKey("EnPhotoIPCam2", gEnPhotoIPCam(1))
        ReadKey("IPCamURL2", gIPCamURL(1))
        ReadKey("IPCamID2", gIPCamID(1))
        ReadKey("IPCamPW2", gIPCamPW(1))
        ReadKey("IPCamFrameRate2", gIPCamFrameRate(1))
        ReadKey("EnPhotoIPCam3", gEnPhotoIPCam(2))
        ReadKey("IPCamURL3", gIPCamURL(2))
        ReadKey("IPCamID3", gIPCamID(2))
        ReadKey("IPCamPW3", gIPCamPW(2))
        ReadKey("IPCamFrameRate3", gIPCamFrameRate(2))
        ReadKey("EnPhotoIPCam4", gEnPhotoIPCam(3))
        ReadKey("IPCamURL4", gIPCamURL(3))
        ReadKey("IPCamID4", gIPCamID(3))
        ReadKey("IPCamPW4", gIPCamPW(3))
        ReadKey("IPCamFrameRate4", gIPCamFrameRate(3))
        ReadKey("EnPhotoIPCam5", gEnPhotoIPCam(4))
        ReadKey("IPCamURL5", gIPCamURL(4))
        ReadKey("EnPhotoIPCam6", gEnPhotoIPCam(5))
        ReadKey("IPCamURL6", gIPCamURL(5))
        ' IPCamID/PW/FrameRate5..6 are saved from the camera-4 boxes (frmParam's Button17); read by name.
        ReadKey("IPCamID5", gIPCamID(4))
        ReadKey("IPCamPW5", gIPCamPW(4))
        ReadKey("IPCamFrameRate5", gIPCamFrameRate(4))
        ReadKey("IPCamID6", gIPCamID(5))
        ReadKey("IPCamPW6", gIPCamPW(5))
        ReadKey("IPCamFrameRate6", gIPCamFrameRate(5))
        ReadKey("CreatNumGetPhoto", gCreatNumGetPhoto)
        ReadKey("EnDoublePhotoPix", gEnDoublePhotoPix)
        ReadKey("ANPR_Monitor_Size0", gANPR_Monitor_Size(0))
        ReadKey("ANPR_Monitor_Size1", gANPR_Monitor_Size(1))
        ReadKey("ANPR_Photo_Size0", gANPR_Photo_Size(0))
        ReadKey("ANPR_Photo_Size1", gANPR_Photo_Size(1))
        ReadKey("IsCarInCam1", gIsCarInCam(0))
        ReadKey("IsCarInCam2", gIsCarInCam(1))
        ' IsCarInCam3 is saved from CheckBox30, the EnPhotoIPCam2 box (frmParam's Button17); read by name.
        ReadKey("IsCarInCam3", gIsCarInCam(2))
        ReadKey("IsCarInCam4", gIsCarInCam(3))
        ReadKey("EnEmguCV_IPCam", gEnEmguCV_IPCam)
        ReadKey("EnHik_IpCam", gEnHik_IpCam)
        ReadKey("Hik_ID", gHik_ID)
        ReadKey("Hik_PW", gHik_PW)
        ReadKey("UseSST1", gUseSST(0))
        ReadKey("UseSST2", gUseSST(1))
        ReadKey("UseSST3", gUseSST(2))
        ReadKey("UseSST4", gUseSST(3))
        ReadKey("UseSST5", gUseSST(4))
        ReadKey("UseSST6", gUseSST(5))
        ReadKey("InvoiceWarningCount", gInvoiceWarningCount)
        ReadKey("EnOldInvoice", gEnOldInvoice)
        ReadKey("MainCompanyName", sMainCompanyName)
        ReadKey("SubCompanyName", sSubCompanyName)
        ReadKey("CompanyPhone", sCompanyPhone)
        ReadKey("NPOBAN_SN", sNPOBAN_SN)
        ReadKey("NPOBAN_Name", sNPOBAN_Name)
        ReadKey("CompanyTax", sCompanyTax)
        ReadKey("EI_Min_Count", gEI_Min_Count)
        ReadKey("ParentIP", gParentIP)
        ReadKey("EnEInvoice", gEnEInvoice)
        ReadKey("CompanyAddress", sCompanyAddress)
        ReadKey("EnDisMemberReCheck", gEnDisMemberReCheck)
        ReadKey("EnPlateBlurry", gEnPlateBlurry)
        ReadKey("EnPlateMemberMode", gEnPlateMemberMode)
        ReadKey("PlateMemberNeedAllPass", gPlateMemberNeedAllPass)
        ReadKey("EnLimitMemberPlate", gEnLimitMemberPlate)
        ReadKey("EnAnsyBehindPlate", gEnAnsyBehindPlate)
        ReadKey("PlateMemberNeedAllPass_Out", gPlateMemberNeedAllPass_Out)
        ReadKey("PlateInCount", gPlateInCount)
        ReadKey("MC_ServerIP", gMC_ServerIP)
        ReadKey("MC_Count", gMC_Count)
        ReadKey("MC_EnString", gMC_EnString)
        ' MC_EnString is "01,02,...," (trailing comma); gMC_Array holds its numbers.
        If gMC_EnString IsNot Nothing Then gMC_Array = gMC_EnString.Split(New Char() {","c}, StringSplitOptions.RemoveEmptyEntries)
        ReadKey("EnMCWarning", gEnMCWarning)
        ReadKey("LedStrCom", gLedStrCom)
        ReadKey("En_Show_OBO_Car_Space", gEn_Show_OBO_Car_Space)
        ReadKey("EnShowNormalCarSpace", gEnShowNormalCarSpace)
        ReadKey("CMC_Com", gCMC_Com)
        ReadKey("CMC_Out_MinTime", gCMC_Out_MinTime)

        ' written by frmLLRP_Setup.vb
        ReadKey("ReaderID1", gReaderID1)
        ReadKey("ReaderIP1", gReaderIP1)
        ' ScanTime holds the seconds typed in frmLLRP_Setup; gScanTime is in ms (its Load shows gScanTime \ 1000).
        Dim scanSeconds As Single = -1
        ReadKey("ScanTime", scanSeconds)
        ' scanSeconds starts at -1, so an absent or unparsable key fails the >= 0 test and
        ' gScanTime keeps its value. The upper bound keeps the product inside Integer: 2,000,000 ×
        ' 1000 = 2,000,000,000, below 2,147,483,647. "2.5" becomes 2500 ms.
        If scanSeconds >= 0 AndAlso scanSeconds <= 2000000 Then gScanTime = CInt(scanSeconds * 1000)
        ReadKey("OperMode1", gOperMode(0))
        ReadKey("OperMode2", gOperMode(1))
        ReadKey("OperMode3", gOperMode(2))
        ReadKey("OperMode4", gOperMode(3))
        ReadKey("EnSensor1", gEnSensor(0))  ' "1"/"0"
        ReadKey("EnSensor2", gEnSensor(1))
        ReadKey("EnSensor3", gEnSensor(2))
        ReadKey("EnSensor4", gEnSensor(3))
        ReadKey("LLRP_RemoteIP1", gLLRP_RemoteIP(0))
        ReadKey("LLRP_RemoteIP2", gLLRP_RemoteIP(1))
        ReadKey("LLRP_RemoteIP3", gLLRP_RemoteIP(2))
        ReadKey("LLRP_RemoteIP4", gLLRP_RemoteIP(3))
        ReadKey("JustMember", gJustMember)  ' "1"/"0"
        ReadKey("SingleOldTag", gSingleOldTag)  ' "1"/"0"
        ReadKey("ResetTagTimeMin", gResetTagTimeMin)

        ' written by frmParam.RemoteFtpEPayment.vb
        ' AcceptIP1..30 -> gAccpet(0..29) (the global is spelt "Accpet").
        ReadKey("AcceptIP1", gAccpet(0))
        ReadKey("AcceptIP2", gAccpet(1))
        ReadKey("AcceptIP3", gAccpet(2))
        ReadKey("AcceptIP4", gAccpet(3))
        ReadKey("AcceptIP5", gAccpet(4))
        ReadKey("AcceptIP6", gAccpet(5))
        ReadKey("AcceptIP7", gAccpet(6))
        ReadKey("AcceptIP8", gAccpet(7))
        ReadKey("AcceptIP9", gAccpet(8))
        ReadKey("AcceptIP10", gAccpet(9))
        ReadKey("AcceptIP11", gAccpet(10))
        ReadKey("AcceptIP12", gAccpet(11))
        ReadKey("AcceptIP13", gAccpet(12))
        ReadKey("AcceptIP14", gAccpet(13))
        ReadKey("AcceptIP15", gAccpet(14))
        ReadKey("AcceptIP16", gAccpet(15))
        ReadKey("AcceptIP17", gAccpet(16))
        ReadKey("AcceptIP18", gAccpet(17))
        ReadKey("AcceptIP19", gAccpet(18))
        ReadKey("AcceptIP20", gAccpet(19))
        ReadKey("AcceptIP21", gAccpet(20))
        ReadKey("AcceptIP22", gAccpet(21))
        ReadKey("AcceptIP23", gAccpet(22))
        ReadKey("AcceptIP24", gAccpet(23))
        ReadKey("AcceptIP25", gAccpet(24))
        ReadKey("AcceptIP26", gAccpet(25))
        ReadKey("AcceptIP27", gAccpet(26))
        ReadKey("AcceptIP28", gAccpet(27))
        ReadKey("AcceptIP29", gAccpet(28))
        ReadKey("AcceptIP30", gAccpet(29))
        ReadKey("EnMemberTestFailWarning", gEnMemberTestFailWarning)
        ReadKey("Lane1", gLane(0))
        ReadKey("Lane2", gLane(1))
        ReadKey("Lane3", gLane(2))
        ReadKey("Lane4", gLane(3))
        ReadKey("Lane5", gLane(4))
        ReadKey("Lane6", gLane(5))
        ReadKey("EnRemotePayCoin", gEnRemotePayCoin)
        ReadKey("EnBrarerix_RTSS", gEnBrarerix_RTSS)
        ReadKey("EnIPass", gEnIPass)
        ReadKey("EnEasyCard", gEnEasyCard)
        ReadKey("EnCreditCard", gEnCreditCard)
        ReadKey("EnNFC", gEnNFC)
        ReadKey("EPayFTP_IP", gEPayFTP_IP)
        ReadKey("EPayFTP_ID", gEPayFTP_ID)
        ReadKey("EPayFTP_PW", gEPayFTP_PW)
        ReadKey("EPayFTP_IP2", gEPayFTP_IP2)

        ' written by frmWebCam.vb
        ReadKey("CamFontName", gCamFontName)
        ReadKey("CamFontsize", gCamFontsize)
        ReadKey("CamFontStyle", gCamFontStyle)  ' FontStyle as its number, kept as text
        ReadKey("CamFontColor", gCamFontColor)  ' signed ARGB, kept as text
        ' dFont (caption font) is built from CamFontName/size/Style as frmWebCam's Load builds it.
        Try
            ' Val reads the leading number of the saved style, and a non-numeric text gives 0,
            ' which is FontStyle.Regular. GraphicsUnit.World sizes the font in world units, as
            ' frmWebCam builds it. Any exception leaves dFont as it was.
            If Not String.IsNullOrEmpty(gCamFontName) AndAlso gCamFontsize > 0 Then dFont = New Font(gCamFontName, gCamFontsize, CType(CInt(Val(gCamFontStyle)), FontStyle), GraphicsUnit.World)
        Catch ex As Exception
        End Try
        ' These three steps run on every InitStart call, so each save on a settings screen also
        ' rereads the car-space counts, the local address and the lane connections.
        ReadCarSpace()
        ' This computer's address, shown on the reports.
        gLocalIP = JLGetIP()
        ' ConnectLanes builds a new connection object for every ClientData row each time it runs.
        ' Each constructor tries to connect at once, so a lane PC that is off holds this call up
        ' until its connect attempt gives up.
        ConnectLanes()
        ' SqlConnection1 stays open for the forms that run their own SQL on it (frmSpecialDay).
        Try
            ' The state test keeps repeated InitStart calls from reopening the connection.
            ' SqlConnection refuses a new ConnectionString while it is open, so a changed string
            ' takes effect only after the connection has been closed.
            If SqlConnection1.State <> ConnectionState.Open Then
                SqlConnection1.ConnectionString = gConnectString
                SqlConnection1.Open()
            End If
        Catch ex As Exception
            EvLog.WriteEntry("InitStart SqlConnection1 Error = " & ex.Message.ToString)
        End Try
    End Sub

    ' ReadKey: the appSettings value of key, converted to the global's type (current culture, as the
    ' screens write it); an absent key or a value that does not convert leaves value as it is.
    Private Sub ReadKey(ByVal key As String, ByRef value As String)
        ' Any key that is present replaces the text, whatever it holds; only a missing key keeps
        ' the old text.
        Dim s As String = AppSetting(key)
        If s IsNot Nothing Then value = s
    End Sub

    Private Sub ReadKey(ByVal key As String, ByRef value As Integer)
        Dim v As Integer
        ' TryParse returns False for Nothing, so a missing key and a bad value both leave the
        ' global unchanged. "12" gives 12, while "12.5" fails the Integer parse and keeps the old
        ' value.
        If Integer.TryParse(AppSetting(key), v) Then value = v
    End Sub

    Private Sub ReadKey(ByVal key As String, ByRef value As Byte)
        Dim v As Byte
        ' Byte takes 0 to 255 only, so a saved "300" fails to parse and the global keeps its old
        ' value instead of wrapping.
        If Byte.TryParse(AppSetting(key), v) Then value = v
    End Sub

    Private Sub ReadKey(ByVal key As String, ByRef value As Single)
        Dim v As Single
        ' Single.TryParse uses the current culture, so the decimal separator must match the one in
        ' use when the screen saved the value. Otherwise the parse fails or reads a different
        ' number.
        If Single.TryParse(AppSetting(key), v) Then value = v
    End Sub

    Private Sub ReadKey(ByVal key As String, ByRef value As Boolean)
        Dim v As Boolean
        ' Boolean.TryParse accepts only "True" and "False" (in any case). A saved "1" or "0" fails
        ' here and leaves the value unchanged.
        If Boolean.TryParse(AppSetting(key), v) Then value = v
    End Sub

    Private Sub ReadKey(ByVal key As String, ByRef value As Date)
        Dim v As Date
        ' A value that does not parse as a date or time, or a missing key, leaves the Date global
        ' as it was.
        If Date.TryParse(AppSetting(key), v) Then value = v
    End Sub

    ''' <summary>
    ''' Set at the start of InitStart from the saved configuration file. AppSetting uses it, so
    ''' every ReadKey call needs InitStart to have set it first.
    ''' </summary>
    Private savedSettings As System.Configuration.KeyValueConfigurationCollection

    ' The stored text of key, Nothing when the key is absent.
    Private Function AppSetting(ByVal key As String) As String
        ' The collection gives Nothing for a missing key, and that Nothing flows through every
        ' ReadKey overload as "leave the value alone".
        Dim e As System.Configuration.KeyValueConfigurationElement = savedSettings(key)
        Return If(e Is Nothing, Nothing, e.Value)
    End Function

    ' The lane PCs (ClientData): their addresses in ClientIP_Info and a connection to each in
    ' gClientListAllInfo, by address.
    Private Sub ConnectLanes()
        Try
            ' The table is filled before anything is cleared, so when Fill throws,
            ' gClientListAllInfo and ClientIP_Info keep the lanes of the previous call.
            Dim table As New DataSet1.ClientDataDataTable
            Dim adapter As New DataSet1TableAdapters.ClientDataTableAdapter
            adapter.Fill(table)
            ' The array is sized by the row count, so a table with no rows gives an empty array
            ' and an empty connection list.
            Dim ips(table.Count - 1) As String
            gClientListAllInfo.Clear()
            For i As Integer = 0 To table.Count - 1
                ips(i) = table(i).ClientIP
                ' The connections are stored by address, so two rows with the same ClientIP leave
                ' only the later connection, while ips still lists the address twice.
                gClientListAllInfo(ips(i)) = New MyTcpClientConnection(ips(i), table(i).ClientPort)
            Next
            ' ClientIP_Info is replaced only after every row has been read, so it switches to the
            ' new list in one assignment.
            ClientIP_Info = ips
        Catch ex As Exception
            EvLog.WriteEntry("ConnectLanes Error = " & ex.Message.ToString)
        End Try
    End Sub

    ' The stored car-space counts (CarSpace): total, normal use, member use and held spaces into
    ' CarSpaceInfo, the free spaces of zones 1 to 10 into gSpecialCarSpace.
    Private Sub ReadCarSpace()
        Try
            Dim table As New DataSet1.CarSpaceDataTable
            Dim adapter As New DataSet1TableAdapters.CarSpaceTableAdapter
            adapter.Fill(table)
            ' With no CarSpace row, CarSpaceInfo and gSpecialCarSpace keep the values they had.
            If table.Count = 0 Then Exit Sub
            CarSpaceInfo(0) = table(0).TotalSpace
            CarSpaceInfo(1) = table(0).NormalUse
            CarSpaceInfo(2) = table(0).MemberUse
            CarSpaceInfo(3) = table(0).HoldSpace
            For i As Integer = 0 To 9
                ' Columns Area1 to Area10 map to indexes 0 to 9, so "Area3" fills
                ' gSpecialCarSpace(2).
                gSpecialCarSpace(i) = CInt(table(0)("Area" & (i + 1)))
            Next
        Catch ex As Exception
            EvLog.WriteEntry("ReadCarSpace Error = " & ex.Message.ToString)
        End Try
    End Sub

    ' Reads the LAN IP descriptions from Service.ini, section [System], IPDesc01 to IPDesc30.
    Public Sub GetParam()
        ' The key number is padded to two digits, so i = 7 reads IPDesc07 into gIPDesc(6).
        Dim iniFile As String = Application.StartupPath & "\Service.ini"
        For i As Integer = 1 To 30
            ' GetPrivateProfileString copies into this 255-character buffer and returns how many
            ' characters it wrote. The Substring below cuts the buffer to that length, dropping
            ' the padding spaces.
            Dim value As String = Space(255)
            Dim length As Integer = GetPrivateProfileString("System", "IPDesc" & i.ToString("00"), "", value, 255, iniFile)
            gIPDesc(i - 1) = value.Substring(0, length)
        Next
    End Sub

    ' Hands a text message and the SMS account to the SMS gateway's client.
    Public Sub UpdateSMS(ByVal phone As String, ByVal text As String, ByVal kind As Integer)
        Try
            ' A new client is made for each message with the current account globals. A failure is
            ' logged, and the message is not retried or queued.
            Dim client As New Sms.SmsClient(gSMS_ID, gSMS_PW)
            client.Send(phone, text, kind)
        Catch ex As Exception
            EvLog.WriteEntry("UpdateSMS Error = " & ex.Message.ToString)
        End Try
    End Sub

    ' Sends lock unit id's force-down frame to the lock-unit server.
    Public Sub Local_MC_Down(ByVal id As String)
        ' Unlike the frames in gCMC_Send_Queue, which go out on the serial port from Timer1, this
        ' frame goes straight to the lock-unit server over TCP.
        SendToMCServer(SendCMC_Common(id, "ForceDown"))
    End Sub

    ' Sends lock unit id's force-up (manual entry) frame to the lock-unit server.
    Public Sub Local_MC_Up(ByVal id As String)
        ' Built by SendCMC_Common with the same id and the "ForceUp" command, and sent at once
        ' like Local_MC_Down's frame.
        SendToMCServer(SendCMC_Common(id, "ForceUp"))
    End Sub

    ' The lock-unit server is MC_ServerIP, "host" or "host:port" (Modbus TCP's 502 by default);
    ' the frame goes as its bytes.
    Private Sub SendToMCServer(ByVal frame As String)
        Try
            ' "host:1502" splits into host and 1502; plain "host" has one part and uses 502. A
            ' port part that is not a number makes CInt throw, and the error is logged.
            Dim server() As String = gMC_ServerIP.Split(":"c)
            ' This TcpClient constructor connects at once. Using closes the socket after the
            ' write, and no reply is read.
            Using client As New Net.Sockets.TcpClient(server(0), If(server.Length > 1, CInt(server(1)), 502))
                Dim bytes() As Byte = CSendStringCMC(frame)
                client.GetStream().Write(bytes, 0, bytes.Length)
            End Using
        Catch ex As Exception
            EvLog.WriteEntry("SendToMCServer Error = " & ex.Message.ToString)
        End Try
    End Sub

    ' Reloads the fee table (DayMoney, one row per WeekDayValue) into the fee globals.
    Public Sub ReadParam()
        Dim table As New DataSet1.DayMoneyDataTable
        Dim adapter As New DataSet1TableAdapters.DayMoneyTableAdapter
        ' No Try here, so a failed Fill passes its exception to the caller, and the fee globals
        ' keep their values.
        adapter.Fill(table)
        For Each row As DataSet1.DayMoneyRow In table
            ' WeekDayValue is used directly as the index into every fee array. A day with no row
            ' keeps its earlier fees, because nothing is cleared first.
            Dim d As Integer = row.WeekDayValue
            ' Val reads the leading number of the column's text with "." as the decimal point
            ' whatever the culture, so "12.5" gives 12.5 and "12abc" gives 12.
            gDayMoney(d) = Val(row("DayM").ToString)
            gSpecialFirstHour(d) = Val(row("FirstHorse").ToString)
            gOneDayMaxMoney(d) = Val(row("LimitMoney").ToString)
            For h As Integer = 0 To 23
                ' Hour h is read from column "H" plus two digits, so h = 9 reads H09 into
                ' gTimeMoney(d, 9).
                gTimeMoney(d, h) = Val(row("H" & h.ToString("00")).ToString)
            Next
        Next
    End Sub

    ' Reloads the partner-store keys (AllowKeySN) that are not disabled into StoreKeyProSN_List:
    ' KeySN to StoreName.
    Public Sub ReLoadStore()
        Dim table As New DataSet1.AllowKeySNDataTable
        Dim adapter As New DataSet1TableAdapters.AllowKeySNTableAdapter
        adapter.Fill(table)
        ' The list is cleared only after Fill succeeds, so a failed read keeps the old store keys.
        ' A KeySN that appears twice keeps the later row's store name.
        StoreKeyProSN_List.Clear()
        For Each row As DataSet1.AllowKeySNRow In table
            If row.IsDisable = False Then StoreKeyProSN_List(row.KeySN) = row("StoreName").ToString
        Next
    End Sub

    ' Opens a form of the menu inside the main window (one already open is only brought forward).
    Private Sub ShowChild(ByVal f As Form)
        ' Only a form that is not showing gets FitBindings, so a form that is merely brought
        ' forward does not get its binding handlers added a second time.
        If Not f.Visible Then FitBindings(f)
        ' MdiParent is set before Show, so the form opens inside the main window rather than as a
        ' window of its own.
        f.MdiParent = Me
        f.Show()
        f.Activate()
    End Sub

    ''' <summary>
    ''' Each menu item passes its form's default instance to ShowChild, so a second click on the
    ''' same item brings that one form forward instead of making another.
    ''' </summary>
    Private Sub MoneyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MoneyToolStripMenuItem.Click
        ShowChild(frmMoney)
    End Sub

    Private Sub StoreToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StoreToolStripMenuItem.Click
        ShowChild(frmStore)
    End Sub

    Private Sub AllowKeySNToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllowKeySNToolStripMenuItem.Click
        ShowChild(frmAllowKeySN)
    End Sub

    Private Sub SpecialDayToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpecialDayToolStripMenuItem.Click
        ShowChild(frmSpecialDay)
    End Sub

    Private Sub ParkInfoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ParkInfoToolStripMenuItem.Click
        ShowChild(frmParkInfo)
    End Sub

    Private Sub PlateControlListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlateControlListToolStripMenuItem.Click
        ShowChild(frmPlateControlList)
    End Sub

    Private Sub EInvoiceInfoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EInvoiceInfoToolStripMenuItem.Click
        ShowChild(frmEInvoiceInfo)
    End Sub

    Private Sub ParamToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ParamToolStripMenuItem.Click
        ' frmParam's saves call InitStart, so the globals change as soon as a setting is saved
        ' there.
        ShowChild(frmParam)
    End Sub

    Private Sub LLRPSetupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LLRPSetupToolStripMenuItem.Click
        ' frmLLRP_Setup writes the ReaderID, ScanTime, OperMode, EnSensor and LLRP_RemoteIP keys
        ' that InitStart reads.
        ShowChild(frmLLRP_Setup)
    End Sub

    Private Sub VIPToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VIPToolStripMenuItem.Click
        ShowChild(frmVIP)
    End Sub

    Private Sub EmguCVToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmguCVToolStripMenuItem.Click
        ShowChild(frm_EmguCV)
    End Sub

    Private Sub WebCamToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebCamToolStripMenuItem.Click
        ShowChild(frmWebCam)
    End Sub

    Private Sub IPCamToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IPCamToolStripMenuItem.Click
        ShowChild(frmIPCam)
    End Sub

    Private Sub SelectLogToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectLogToolStripMenuItem.Click
        ShowChild(frmSelectLog)
    End Sub

    ' Writes the billing rows (CalBilling) from the day of FromTime to the end of the day of ToTime
    ' to Billing_yyyyMMdd_yyyyMMdd.txt beside the program, a line per row: time, user, amount,
    ' tab-separated. A failure is logged.
    Public Sub CreateBilling_TXT(ByVal FromTime As String, ByVal ToTime As String)
        Try
            ' CDate parses with the current culture. A text that is not a date throws before the
            ' file is created, and the error is logged.
            Dim d1 As Date = CDate(FromTime)
            Dim d2 As Date = CDate(ToTime)
            ' The file name takes the date part of each bound as yyyyMMdd, so the time of FromTime
            ' or ToTime does not change it. A later run with the same days overwrites the file.
            Dim path As String = IO.Path.Combine(Application.StartupPath, "Billing_" & d1.ToString("yyyyMMdd") & "_" & d2.ToString("yyyyMMdd") & ".txt")
            Using conn As New SqlClient.SqlConnection(gConnectString)
                conn.Open()
                Using cmd As New SqlClient.SqlCommand("SELECT BillTime, UserID, Money FROM CalBilling WHERE BillTime BETWEEN @D1 AND DATEADD(day, 1, @D2) ORDER BY BillTime", conn)
                    cmd.Parameters.Add("@D1", SqlDbType.DateTime).Value = d1
                    ' Both bounds are sent as typed DateTime parameters, so no date text is built
                    ' into the SQL. The upper bound is moved one day forward by DATEADD on the
                    ' server.
                    cmd.Parameters.Add("@D2", SqlDbType.DateTime).Value = d2
                    ' The reader is opened before the writer, so a query that fails leaves no
                    ' file. The writer replaces any existing file, and Encoding.UTF8 puts a
                    ' byte-order mark at its start.
                    Using rd As SqlClient.SqlDataReader = cmd.ExecuteReader(), w As New IO.StreamWriter(path, False, System.Text.Encoding.UTF8)
                        Do While rd.Read()
                            ' The "/" in the format is the current culture's date separator, so
                            ' the printed time follows that culture. The line holds time, a tab,
                            ' UserID, a tab, then Money as its own ToString.
                            w.WriteLine(CDate(rd("BillTime")).ToString("yyyy/MM/dd HH:mm:ss") & vbTab & rd("UserID").ToString & vbTab & rd("Money").ToString)
                        Loop
                    End Using
                End Using
            End Using
        Catch ex As Exception
            EvLog.WriteEntry("CreateBilling_TXT error = " & ex.Message.ToString)
        End Try
    End Sub
End Class
