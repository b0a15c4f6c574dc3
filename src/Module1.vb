Imports System
Imports System.Diagnostics
Imports System.Runtime.InteropServices
Imports System.Text
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports System.Threading
Imports System.IO.Ports
Imports System.Security.Cryptography
Imports System.IO
''' <summary>
''' Holds program-wide state for the parking controller, plus helpers that use it. The helpers
''' recount car spaces and push the counts to the database and to every connected client. They also
''' check the hardware key, move files over FTP, convert Unix times and build QR codes and plate
''' patterns. Callers share the arrays and queues below, so one change to CarSpaceInfo or
''' gSpecialCarSpace is seen by every later call. No method here takes a lock.
''' </summary>
Module Module1
    Public gIsDeBugTxt As Boolean
    Public gCMC_State1() As String
    Public gCMC_State2() As String
    Public gCMC_State3() As String
    Public gCmc_State_Time() As Date
    Public gIssue_EInv_Time As Date
    Public CarInfoThread As Thread
    Public gEVC_ParkID As String
    Public gEnAddSameUIDMoneyEInv As Boolean
    Public gEInvoice_Lock_Minute As Integer
    Public gEnEVC_CarSpace_Charge As Boolean
    Public gEVC_MoneyUnit As Integer
    Public gEVC_TimeUnit As Integer
    Public gEVC_MinUseTime As Integer
    Public gFreeMinute_EVC As Integer
    Public gEVC_Hour_Money As Integer
    Public gAddEivvoice_Queue_Temp As String
    Public gAutoFinalCheck As Integer
    Public gEnNonMemberPayLog As Boolean
    Public gEnDisMemberReCheck As Boolean
    Public gEnDisTimeNonAdd As Boolean
    Public gIgnoreSN1 As String
    Public gIgnoreSN2 As String
    Public gIgnoreSN3 As String
    Public gIgnoreSN4 As String
    Public gIgnoreSN5 As String
    Public gCanDiscountUp As Boolean
    Public gRemoteCount As Long
    Public gIsReMoteMemOut As Boolean
    Public gRemoteIsIn As Boolean
    Public gAutoCloseMe As Boolean
    Public gEnDisableTG As Boolean
    Public gPingTungCode As String
    Public gEnMemLongStay As Boolean
    Public gMemLongStayHour As Integer
    Public gEInvoice_Ch_Str As String
    Public gEnPayCountOneDayMax As Boolean
    Public gPayCountOneDayMaxMoney_General As Integer
    Public gPayCountOneDayMaxMoney_Holiday As Integer
    Public gEnBrarerix_RTSS As Boolean
    Public gIsLocalEInvoice As Boolean
    Public sCompanyAddress As String
    Public gEnSpaceInfo As Boolean
    Public gEnAnsyBehindPlate As Boolean
    Public gDis_QRCode_Extra As Single
    Public gVIP_DisCount_Value As Integer
    Public gDiscount_Max_Value As Integer
    Public gQRCode_ServerIP As String
    Public gPlateMemberNeedAllPass As Boolean
    Public gPlateMemberNeedAllPass_Out As Boolean
    Public gEnKeepPlateData As Boolean
    Public gEnKeepPlateData_Hour As Integer
    Public gEnPrintWaWa As Boolean
    Public gCheckNoCarIn As Boolean
    Public gCheckNoCarIn_Index As Integer
    Public gEnHik_IpCam As Boolean
    Public gHik_ID As String
    Public gHik_PW As String
    Public gEnHIK_Mode As Boolean
    Public gReConn_In_Cam_Index As Integer
    Public gReConn_Out_Cam_Index As Integer
    Public gMC_ServerIP As String
    Public gMC_Count As Integer
    Public gMC_EnString As String
    Public gMC_Array() As String
    Public MC_Token As Integer
    Public sID As String
    Public sEntryTime As String
    Public sSpace As String
    Public gMC_Net_Error_Count As Integer
    Public gMC_Get_Socket_Time As Date
    Public gUpDate_SMDay_Time As Integer
    Public gConnectServer As String
    Public gConnectMode As String
    Public gConnectID As String
    Public gConnectPS As String
    Public gConnectString As String
    Public ListenerService As Boolean
    Public gHostName As String
    Public gLanguageCode As Integer
    Public gLanguageMode As String
    Public gParkDay As Byte
    Public gParkDayHourUnit As Integer
    Public gIsSpecialDay As Boolean
    Public ClientIP_Info() As String
    Public ClientSocketList As Hashtable
    Public gSocketDeBug As Boolean
    Public gAutoCharString As String
    Public gAutoChar As Integer
    Public vResponse As String
    Public gLateness As Integer
    Public gAutoTime As Integer
    Public gLocalIP As String
    Public gAllowPayCoin As Boolean
    Public gCheckDay As Date
    Public sCoinCount As String
    Public gParkID As String
    Public gEInvoiceErrMsg As String
    Public gForceCreateEInvoice As Boolean
    Public gtxtEncodingCode As Integer
    Public gEnRemotePayCoin As Boolean
    Public gFreeCarSpace As Integer
    Public gHasKeyPro As Boolean
    Public dFont As Font
    Public SS1 As Size
    Public SS2 As Size
    Public gMoneyUnit As Single
    Public gTimeUnit As Integer
    Public gMinUseTime As Integer
    Public gCrossDayAddMoney As Integer
    Public gFreeMinute As Integer
    Public gEnSpecialFirstHour As Boolean
    Public gEnFreeBuffer As Boolean
    Public gFreeBufferHour As Integer
    Public gFreeBufferMin As Integer
    Public gParkName As String
    Public gSMS_ID As String
    Public gSMS_PW As String
    Public gReaderComNum As String
    Public gEnNoOpenDoorComm As Boolean
    Public gEnMemberControl As Boolean
    Public gEnNormalLogInPrinter As Boolean
    Public gAutoIDLen As Integer
    Public gClearIDDay As Integer
    Public gCarInMin As Integer
    Public gAutoScanClient As Integer
    Public gAutoScanClient2 As Integer
    Public gClearPhotoDay As Integer
    Public gCamFontName As String
    Public gCamFontsize As Single
    Public gCamFontStyle As String
    Public gCamFontColor As String
    Public gCamSavePath As String
    Public gMobile As Boolean
    Public gCheckLogIn As Boolean
    Public gUserID As String
    Public gUserPW As String
    Public gDefaultPrinter As String
    Public gNeed10Dollar As Boolean
    Public gEnTwoStage As Boolean
    Public gStageTime1 As Date
    Public gStageTime2 As Date
    Public gStageMoney1 As Integer
    Public gStageMoney2 As Integer
    Public gStageMoney_Holiday1 As Integer
    Public gStageMoney_Holiday2 As Integer
    Public gEnCapPhoto As Boolean
    Public gShowTime As Boolean
    Public gShowParkName As Boolean
    Public gShowUserInfo As Boolean
    Public gEnMask As Boolean
    Public gMaskColor As Integer
    Public gInRecordTimeFileName As String
    Public gOutRecordTimeFileName As String
    Public gReportKing As Integer
    Public gSendWarningTime As Date
    Public gSendWarningTiming As Integer
    Public gReportMode As String
    Public gGetReportNow As Boolean
    Public gPinCode As String
    Public gSector As Byte
    Public gInvoiceNum As String
    Public gInvoiceCount As Integer
    Public gInvoiceNum2 As String
    Public gInvoiceCount2 As Integer
    Public gInvoiceNum3 As String
    Public gInvoiceCount3 As Integer
    Public gInvoiceNum4 As String
    Public gInvoiceCount4 As Integer
    Public gInvoiceNum5 As String
    Public gInvoiceCount5 As Integer
    Public gInvoiceNum6 As String
    Public gInvoiceCount6 As Integer
    Public gInvoiceNum7 As String
    Public gInvoiceCount7 As Integer
    Public gInvoiceNum8 As String
    Public gInvoiceCount8 As Integer
    Public gInvoiceNum9 As String
    Public gInvoiceCount9 As Integer
    Public gInvoiceNum10 As String
    Public gInvoiceCount10 As Integer
    Public gNeedSendToLedBox As Boolean
    Public gSecond_InvoiceNum1 As String
    Public gSecond_InvoiceCount1 As Integer
    Public gSecond_InvoiceNum2 As String
    Public gSecond_InvoiceCount2 As Integer
    Public gSecond_InvoiceNum3 As String
    Public gSecond_InvoiceCount3 As Integer
    Public gSecond_InvoiceNum4 As String
    Public gSecond_InvoiceCount4 As Integer
    Public gEnIPCam As Boolean
    Public gPhotoDay As Integer
    Public gPhotoNameNow As String
    Public gAnsyPhoto As Boolean
    Public gPhotoInMode As Integer
    Public gPhotoInID As String
    Public gVipPDate As Date
    Public gRemoteIP As String
    Public gRemoteName As String
    Public gSpecialIP As String
    Public gForceErrorCount As Integer
    Public gEnIPass As Boolean
    Public gEnEasyCard As Boolean
    Public gEnCreditCard As Boolean
    Public gEnNFC As Boolean
    Public gIPassBLName As String
    Public gEMBLName As String
    Public gIPassDALName As String
    Public gParentIP As String
    Public gBLCNAME As String
    Public gEneTag As Boolean
    Public gEnMonitorFTPClient As Boolean
    Public gEPayFTP_IP As String
    Public gEPayFTP_IP2 As String
    Public gEPayFTP_ID As String
    Public gEPayFTP_PW As String
    Public gCreatNumGetPhoto As Boolean
    Public sAnsyPhotoName As String
    Public sAnsyPhotoName1 As String
    Public sAnsyPhotoName2 As String
    Public sAnsyPhotoName3 As String
    Public sAnsyPhotoName4 As String
    Public gEnDoublePhotoPix As Boolean
    Public gAutoAnsyCarSN As String
    Public gEnANPR As Boolean
    Public gPixMax As Integer
    Public gPixMin As Integer
    Public gDeviationAngle As Integer
    Public gRotateAngle As Integer
    Public gContrastLevel As Integer
    Public gPreciseMode As Integer
    Public gPlateInCount As Integer
    Public gHasPlateInNow As Boolean
    Public gEnCloneUData As Boolean
    Public gEnNormalCardUseMemberCheck As Boolean
    Public gMaxNormalCardUseMemberCheckMin As Integer
    Public gEnTagMember As Boolean
    Public gEn24HoursPay As Boolean
    Public gMoney24Hours As Integer
    Public gMoney24Hours_2 As Integer
    Public gMoney24Hours_Holday As Integer
    Public gMoney24Hours_Holday_2 As Integer
    Public gRangeHours As Integer
    Public gEnMemberTestFailWarning As Boolean
    Public gInvoiceWarningCount As Integer
    Public sNPOBAN_SN As String
    Public sNPOBAN_Name As String
    Public sMainCompanyName As String
    Public sSubCompanyName As String
    Public sCompanyPhone As String
    Public sCompanyTax As String
    Public gEI_Min_Count As Integer
    ''' <summary>
    ''' Equals the classic Windows path limit of 260 characters.
    ''' </summary>
    Public Const MAX_PATH As Integer = 260
    Public gEnOldInvoice As Boolean
    Public gWhatsApp_Money_Task As String
    Public gWhatsApp_State_Task As String
    Public gEnEInvoice As Boolean
    Public gEnWhatsAPP_Function As Boolean
    Public gWhatsAPP_Service_IP As String
    Public gWhatsAPP_Index As Byte
    Public gRndMoneyTime As Integer
    Public gSkypeCom As Integer
    Public gSkypeServiceID As String
    Public gCarSpaceSensor As Integer
    Public gLed_LighBoxCom As Integer
    Public gRealNoPaper As Boolean
    Public gMinCarSpace As Integer
    Public gWarningSpaceTime As Date
    Public gWarningSpaceRangeTime As Date
    Public gCarInMinRange As Integer
    Public gCarInRangeCount As Integer
    Public gMemberFastOut As Integer
    Public gUserFastOut As Integer
    Public gOBO_Wait_Time As Integer
    Public gEnMCWarning As Boolean
    Public gCoinSeviceNum As Integer
    Public gPaperSeviceNum As Integer
    Public gCoinSeviceNumWarning As Integer
    Public gPaperSeviceNumWarning As Integer
    Public gMemberMonthPay_Temp As Integer
    Public gCompany_Number_Temp As String
    Public gUpDataTime As Date
    Public gSQLMemberInCount As Integer
    Public gCapNow As Boolean
    Public gCapNow_2 As Boolean
    Public gCapNow_3 As Boolean
    Public gCapNow_4 As Boolean
    Public gCapNow_5 As Boolean
    Public gCapNow_6 As Boolean
    Public gEnEmguCV_IPCam As Boolean
    Public LedBoxFlag As String
    Public gLed_DayBright As String
    Public gLed_NightBright As String
    Public gEnPlateBlurry As Boolean
    Public gIsMainServer As Boolean
    Public gEnPlateMemberMode As Boolean
    Public gEnPlateInOnlyMember As Boolean
    Public gMDay_Version As Long
    Public gSDay_Version As Long
    Public gSUIP_Version As Long
    Public gCPBL_Version As Long
    Public gEInv_Last_Data As String
    Public gEInv_Last_Data_APP As String
    Public gGetMonthRespone As Boolean
    Public gGetMonthSendData_Temp As String
    Public gEnCheckMID As Boolean
    Public gGetMaxOneDayMoney As Integer
    Public gGateComPort As Integer
    Public gEn_EInvoice_DisCount As Boolean
    Public gEDisCount_Time_Unit As Integer
    Public gEDisCount_Money_Unit As Integer
    Public gEDisCount_Max_Unit As Integer
    Public gEn_EInvoice_DisCount_Mutile As Boolean
    Public gEnLimitMemberPlate As Boolean
    Public gEnCarOutNoEntry As Boolean
    Public gNoEntryTime As Integer
    Public gNoEntryTime_Temp As Integer
    Public gEnLockQRCodeOnce As Boolean
    Public gControlFastOutMinute As Integer
    Public gLedStrCom As Integer
    Public gEn_Show_OBO_Car_Space As Boolean
    Public gMemberIngroCarSpace As Boolean
    Public gEnShowNormalCarSpace As Boolean
    Public gTelegram_gid As String
    Public gRanD_Min As Integer
    Public gCMC_Out_MinTime As Integer

    ''' <summary>
    ''' Initialised once, when the module is first touched, to the time of that first access.
    ''' </summary>
    Public gRemoteConnTime As DateTime = Now
    Public gDisCheckSameEinv As Boolean = False
    Public Declare Function GetVersion Lib "kernel32" () As Long
    Public Declare Function GetSystemDefaultLangID Lib "kernel32" () As Short
    ''' <summary>
    ''' ANSI version of the Win32 profile reader. The caller must pass a string already padded to
    ''' nSize characters, because the API writes into that buffer. The return value is the number of
    ''' characters copied.
    ''' </summary>
    Public Declare Function GetPrivateProfileString Lib "kernel32" Alias "GetPrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpdefault As String, ByVal lpretrunedstring As String, ByVal nSize As Integer, ByVal lpFilename As String) As Integer
    ''' <summary>
    ''' ANSI version of the Win32 profile writer. It returns nonzero on success.
    ''' </summary>
    Public Declare Function WritePrivateProfileString Lib "kernel32" Alias "WritePrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFilename As String) As Integer
    Public Declare Function GetDriveType Lib "kernel32" Alias "GetDriveTypeA" (ByVal nDrive As String) As Long

    Public EInvoice0401XML_Queue As New Queue
    Public gCreateSuccess_C0401 As New Queue '//製作發票完成的集合
    Public gEInvoiceParkInfoList As New Hashtable '//子公司資料
    Public gEInvoiceMainParkInfoList As New Hashtable '//母公司資料
    Public Mobile_App_User As New Hashtable

    Public gAllParkInfo_List As New Hashtable '//縣市的子公司列表
    Public gUpCastPathHashTable As New Hashtable '//紀錄上傳FTP待處理項目
    Public EInvoic0401XMLDone_Queue As New Queue '//0401製作完畢Log
    Public gPLateOutTemp As New Hashtable
    ''' <summary>
    ''' 2 * 60 = 120 minutes.
    ''' </summary>
    Public gPlateCanOut_Temp_Minute As Integer = 2 * 60
    Public gReSend_Main As New Queue '//重送母公司記錄

    ''' <summary>
    ''' A bound of 5 gives six slots, indices 0 to 5. The other per-lane arrays declared with (5)
    ''' below have the same layout.
    ''' </summary>
    Public m_lUserID(5) As Integer
    Public m_lRealHandle(5) As Integer
    Public gUseSST(5) As Boolean

    Public DeviceInfo(5) As PreviewDemo.CHCNetSDK.NET_DVR_DEVICEINFO_V30
    Public lpPreviewInfo(5) As PreviewDemo.CHCNetSDK.NET_DVR_PREVIEWINFO

    Public gHik_IP(5) As String
    Public gHik_Port(5) As String
    Public gGet_HIK_Frame_Time(5) As Date

    Public gIgnorePlate(5) As Integer

    Public gMC_Array_List As New Hashtable
    ''' <summary>
    ''' Has 65 slots. Load_MC_Data fills indices 1 to 64 from the user IDs MC01 to MC64, so index 0
    ''' is never written there.
    ''' </summary>
    Public gMC_Login_Time(64) As String
    Public gMC_Update_SQL As New Queue
    Public gMC_PayDone As New Queue
    Public gMC_PayDone_Temp As New Hashtable
    Public gMC_Check_State As New Hashtable
    Public OBO_NonStay_tList As New Hashtable
    Public ClientList As New Hashtable '//所有在線電腦清單
    Public ReMoteClientList As New Hashtable '//所有遠端設定電腦清單
    Public BRARERIXClientList As New Hashtable '//所有正在使用本系統電腦清單
    Public ReMotePowerList As New Hashtable '//遠端功能設定密碼
    Public SpecialDayList As New Hashtable '//特殊的假日
    Public MarkUpDayList As New Hashtable '//補上班的日子
    ''' <summary>
    ''' Bounds of 7 and 23 give 8 rows of 24 entries.
    ''' </summary>
    Public gTimeMoney(7, 23) As Decimal  '//依時間區段設定金額
    Public gDayMoney(7) As Decimal  '//暫存每日設定金額
    Public gSpecialFirstHour(7) As Decimal  '//暫存每日前幾小時特殊價格
    Public gOneDayMaxMoney(7) As Decimal  '//暫存每日設定最高金額
    ''' <summary>
    ''' Three slots, indices 0 to 2.
    ''' </summary>
    Public gSpaceInfo(2) As Integer '//儲存車位資訊用
    ''' <summary>
    ''' Cal_CarSpace uses the indices like this. 0 is the total used as the base. 1 is the running
    ''' normal count. 2 is the member count. 3 is a floor: while fewer members than this are
    ''' counted, the free-space formula reserves index 3 in their place.
    ''' </summary>
    Public CarSpaceInfo(3) As Integer '//儲存車位資訊用
    Public BlackNumList As New Hashtable
    Public sMobile(1) As String '//儲存管理員電話(行動,室內)
    Public StoreKeyProSN_List As New Hashtable '//管理員插碼卡序號
    Public StoreKeyProSN_Max_List As New Hashtable '//每台智能卡總插入次數
    Public Lane_List As New Hashtable '//定義小門每一車道格式
    Public gIPassBlackListList As New Hashtable '//定義一卡通黑名單
    Public gEMBlackListList As New Hashtable '//定義悠遊卡黑名單
    Public gIPassDisAutoLoadList As New Hashtable '//定義不自動加值名單
    Public EvLog As New EventLog '//自製Log檔
    Public EvLog_LS As New EventLog

    Public Write_PayInfo_Queue As New Queue '//緩衝暫存收費資料
    Public Write_OnLineReceived_Queue As New Queue '//緩衝暫存離線補登資料
    Public gRanPlateNum As New Hashtable '//隨機車牌編號集合清單

    Public gKeyDate(1) As Date '//客戶到期日(開始,截止)
    Public gKeySN(1) As Integer '//代理商編號,訂單流水號
    Public gKeyCRNum As Integer '//客戶授權數量
    Public gKeyMode As String '//客戶授權類型
    Public gKeyPower As String '//客戶授權權限
    Public gRndCheckKey As String '//認證加密亂數
    ''' <summary>
    ''' Filled from the eight hex digits of gRndCheckKey, two digits per byte, in CheckKeyPro.
    ''' </summary>
    Public gRndCheckKeyByte(3) As Byte '//認證加密亂數

    Public WebCamList As New Hashtable '//管理IP Cam 通道

    Public gClientNoRespone As New Hashtable '//電腦當機序號

    ''' <summary>
    ''' Indices 0 to 9 hold areas 1 to 10. Cal_CarSpace_Special maps machine ID n to index n - 1.
    ''' </summary>
    Public gSpecialCarSpace(9) As Integer '//設定特殊車位剩餘
    ''' <summary>
    ''' Upper bound per area. Cal_CarSpace_Special uses it to stop the remaining count rising past
    ''' the total when a car leaves.
    ''' </summary>
    Public gTotalAreaCarSpace(9) As Integer '//設定特殊車位總數
    Public gLogAllParam(8) As String '//所有車入出場相關資料保留
    Public gLogAllText(8) As String '//所有車入出場相關資料保留
    Public gWarningMobile(2) As String '//警告通知手機
    Public gClientListAllInfo As New Hashtable '//所有在線電腦完整記錄
    Public gInCreateAuto As Boolean = False
    Public ConnEnStr As String = "YOUR_CONNECTION_ENCRYPTION_KEY"
    Public gAccpet(29) As String '//允許連線的電腦
    Public gAccpetIPht As New Hashtable '//允許連線的電腦Hashtable
    Public gIsCarInCam(3) As Boolean '//兩組攝影機同時拍車
    Public gStartIPassCount As Integer = 60 '//一卡通開機連線時間
    Public Copy_File_Queue As New Queue '//警察局BL_List連線記錄
    Public Delete_File_Queue As New Queue '//警察局刪除檔案記錄
    Public SendData_Queue As New Queue '//通知各機器連線記錄
    Public gBLCList As New Hashtable '//本地警政通緝車輛資料
    Public DownLoad_BL_Txt As New Queue '//下載通緝車檔案
    Public gCF7000Coin(2) As String
    Public gCF7000Coin2(2) As String
    Public gCF7000Coin3(2) As String
    Public gCF7000Coin4(2) As String
    Public gCF7000Coin5(2) As String
    Public gCF7000Coin6(2) As String
    Public gCF7000Coin7(2) As String
    Public gCF7000Coin8(2) As String
    Public gCF7000Coin9(2) As String
    Public gCF7000Coin10(2) As String '//找零機投幣資訊
    Public gEInvoiceHistory As New Hashtable '//開立發票結帳時間
    Public gPayID_Temp(9) As String '//結帳放入車內通知GateServer 開啟車柵時的PayID
    Public gEPay_Queue As New Queue '//電子收費Log
    Public gEnPhotoIPCam(5) As Boolean '//車道是否使用IPCam
    Public gIPCamURL(5) As String '//IPCam拍照位置
    Public gIPCamID(5) As String '//IPCam帳號
    Public gIPCamPW(5) As String '//IPCam密碼
    Public gIPCamFrameRate(5) As Integer '//IPCam幀率

    Public gNeedChangeSize1 As Boolean = True
    Public gNeedChangeSize2 As Boolean = True
    Public gNeedChangeSize3 As Boolean = True
    Public gNeedChangeSize4 As Boolean = True

    Public gANPR_Monitor_Size(1) As Integer
    Public gANPR_Photo_Size(1) As Integer

    Public gPlateInAnsyIndex As Integer = 1

    Public Send_EInvoice_Queue As New Queue '//發送電子發票重新計算資料，待回傳單號
    Public Send_ReEInvoice_Queue As New Queue '//發送電子發票重新製作資料，待回傳單號
    Public Send_GetInvoiceInfo_Queue As New Queue '//取得電子發票資訊，待回傳當月已開立資訊
    Public gEI_Remain As Integer = -1 '//設定電子發票奇偶年用
    Public gIsEI_Process_Now As Boolean = False '//判斷電子發票寫入時，狀態數值是否被改變
    Public gIsEI_Process_Now_APP As Boolean = False '//判斷APP電子發票寫入時，狀態數值是否被改變

    Public Send_WhatsAPP_Msg_Queue As New Queue '//發送WhatsAPP信息
    Public Send_WhatsAPP_Money_Msg_Queue As New Queue '//發送當日通話訊息
    Public Send_WhatsAPP_MachineInfo_Msg_Queue As New Queue '//發送設備狀態訊息
    Public Send_WhatsAPP_StateWarning_Msg_Queue As New Queue '//發送狀態警告訊息
    Public gCarInTimeHashtable As New Hashtable '//計算每小時進場台數
    Public gOBO_Pay_Final As New Hashtable '//記錄最後結帳時間
    Public Send_MemberPay_Queue As New Queue '//停車促銷確認電話點數使用
    Public gUpDataFTP_Queue As New Queue '//等待寫入UpDataFTP檔案
    Public gLane(5) As String '//四個車道Server
    Public gMonthMemberSender As New Hashtable '//月租卡期限更新
    Public gG8VipList As New Hashtable '//VIP卡線上檢查用
    Public gIgnoreIP As Boolean = False
    Public gCPBLList As New Hashtable '//儲存電子收費黑名單
    Public gEPay_BL_Flag As Integer = 0
    Public gEInvoice_DisCount_Table As New Hashtable
    Public gEI_Dis_Table As New Hashtable
    Public gIPDesc(29) As String '//內網IP說明
  
#Region "電話軟體API閘道設定"
    ''' <summary>
    ''' Shared cipher state. Add_WaWa_QRCode_Detail sets its Key and IV. EncryptData and DecryptData
    ''' use whatever Key and IV were set last, so the key must be set before either is called.
    ''' </summary>
    Private TripleDes As New TripleDESCryptoServiceProvider '電話使用Key設定陣列

#End Region

    Public gTelegram_Token As String = "YOUR_TELEGRAM_BOT_TOKEN"
    Public gCMC_Check_Out As New Hashtable '//記錄最後結帳出場時間
    ''' <summary>
    ''' Win32 call that writes the short form of longPath into shortPath. It returns the length
    ''' written, or the needed buffer size if shortBufferSize is too small, or 0 on failure.
    ''' </summary>
    Public Declare Auto Function GetShortPathName Lib "kernel32" Alias "GetShortPathName" _
        (ByVal longPath As String, ByVal shortPath As System.Text.StringBuilder, _
         ByVal shortBufferSize As Integer) As Integer

    ''' <summary>
    ''' Maps a Windows language ID to one of the three UI modes that every message switch in this
    ''' module tests. 1028, 3076 and 5124 are the Traditional Chinese locales, and 2052 and 4100 are
    ''' the Simplified ones. Any other ID falls to English, so gLanguageMode is never left empty
    ''' after this call.
    ''' </summary>
    Public Sub CheckLanguage(ByVal LCode As Integer)
        Select Case LCode
            Case 1028, 3076, 5124
                gLanguageMode = "CHT"
            Case 2052, 4100
                gLanguageMode = "CHS"
            Case Else
                gLanguageMode = "EN"
        End Select
    End Sub

    ''' <summary>
    ''' Checks for the hardware key and fills the gKey* fields from it. gHasKeyPro ends True on only
    ''' two paths: an unlock file is found, or the key is read, the random check value is written
    ''' back and the stored expiry is still in the future. Every other path logs a message in the
    ''' current language and leaves it False. CheckLanguage should run first, or none of the message
    ''' cases will match.
    ''' </summary>
    Public Sub CheckKeyPro()
        Dim ryHandle As UInt16
        Dim ryLp1, ryLp2 As UInt32
        Dim ryBuffer() As Byte
        ReDim ryBuffer(1024)
        Dim p1, p2, p3, p4, p5 As UInt16
        ' Either unlock file in the startup folder skips the device completely. It shows the extra
        ' menu items, marks the key present and sets a fixed mode and a far expiry.
        If System.IO.File.Exists(Application.StartupPath & "\UnLock.dog") Or System.IO.File.Exists(Application.StartupPath & "\UnLock_Main.dog") Then
            frmMain.OpsToolStripMenuItem.Visible = True
            frmMain.TestToolStripMenuItem2.Visible = True
            frmMain.TestGetBlurryPlateToolStripMenuItem.Visible = True
            frmMain.TestToolStripMenuItem3.Visible = True
            frmMain.StartDlBLToolStripMenuItem.Visible = True
            gHasKeyPro = True
            gKeyMode = "TISC"
            gKeyDate(1) = "2030/12/31 00:00:00"
            Exit Sub
        End If

        Dim mi4nd As New Rockey4NDControl.Rockey4ND
        Dim UserIndex As Integer = 0
        Dim userdw(32) As UInt32

        Try
            ' Two random values are each turned into hex, padded with zeros and cut to their last
            ' four digits. For example 0x1A3 becomes "01A3", so gRndCheckKey always has eight hex
            ' digits.
            gRndCheckKey = Right("0000" & Hex(Random_Number(65536, 0)), 4) & Right("0000" & Hex(Random_Number(65536, 0)), 4)

            ' Each pair of hex digits becomes one byte. For example "01A3F00C" gives 0x01, 0xA3,
            ' 0xF0 and 0x0C.
            gRndCheckKeyByte(0) = Convert.ToInt16(Mid(gRndCheckKey, 1, 2), 16)
            gRndCheckKeyByte(1) = Convert.ToInt16(Mid(gRndCheckKey, 3, 2), 16)
            gRndCheckKeyByte(2) = Convert.ToInt16(Mid(gRndCheckKey, 5, 2), 16)
            gRndCheckKeyByte(3) = Convert.ToInt16(Mid(gRndCheckKey, 7, 2), 16)
            ' Reset before the device is touched, so that any exception from here on leaves the
            ' key marked absent.
            gHasKeyPro = False
            p1 = Convert.ToUInt16(1)
            p2 = Convert.ToUInt16(44849)
            p3 = Convert.ToUInt16(41888)
            p4 = Convert.ToUInt16(0&)
            p5 = Convert.ToUInt16(0&)

            ' The first call fills ryLp1. The Else branch further down treats a zero result as no
            ' key plugged in.
            mi4nd.Rockey(p1, ryHandle, ryLp1, ryLp2, p2, p3, p4, p5, ryBuffer)

            If ryLp1 <> 0& Then
                ' The hex text of the first result is kept here because ryLp1 is reused by the
                ' following calls. The mode characters are later rebuilt from this saved text.
                Dim strTemp As String = Hex(ryLp1)
                userdw(UserIndex) = ryLp1
                p1 = Convert.ToUInt16(3)
                Dim temp0 As UInt32 = userdw(UserIndex)
                ryLp1 = temp0


                ' The second call uses the handle, passed by reference, that the first call left
                ' in ryHandle.
                mi4nd.Rockey(p1, ryHandle, ryLp1, ryLp2, p2, p3, p4, p5, ryBuffer)

                Dim tp As Rockey4ND.RY4TYPE
                tp = Convert.ToInt32(ryLp2)
                p1 = Convert.ToUInt16(5)
                p2 = Convert.ToUInt16(&H1F4)
                p3 = Convert.ToUInt16(&H18)
                Dim rockey_str As String

                ' The third call fills ryBuffer. The lines below read bytes 0 to 23 of it.
                mi4nd.Rockey(p1, ryHandle, ryLp1, ryLp2, p2, p3, p4, p5, ryBuffer)

                rockey_str = "出廠日期 : " & Right("0" & ryBuffer(0).ToString, 2) & Right("0" & ryBuffer(1).ToString, 2) & "/" & Right("0" & ryBuffer(2).ToString, 2) & "/" & Right("0" & ryBuffer(3).ToString, 2) & vbCrLf
                ' Bytes 0 to 3 each become two digits and are joined as CCYY/MM/DD. Assigning the
                ' text to a Date converts it, so bytes that do not form a valid date throw here
                ' and end in the outer Catch.
                gKeyDate(0) = Right("0" & ryBuffer(0).ToString, 2) & Right("0" & ryBuffer(1).ToString, 2) & "/" & Right("0" & ryBuffer(2).ToString, 2) & "/" & Right("0" & ryBuffer(3).ToString, 2)
                rockey_str = rockey_str & "有效日期 : " & Right("0" & ryBuffer(4).ToString, 2) & Right("0" & ryBuffer(5).ToString, 2) & "/" & Right("0" & ryBuffer(6).ToString, 2) & "/" & Right("0" & ryBuffer(7).ToString, 2) & vbCrLf
                gKeyDate(1) = Right("0" & ryBuffer(4).ToString, 2) & Right("0" & ryBuffer(5).ToString, 2) & "/" & Right("0" & ryBuffer(6).ToString, 2) & "/" & Right("0" & ryBuffer(7).ToString, 2)
                rockey_str = rockey_str & "代理編號 : " & ryBuffer(8) & vbCrLf
                ' Byte 8 is stored as is.
                gKeySN(0) = ryBuffer(8)
                rockey_str = rockey_str & "流水編號 : " & Convert.ToInt32(Right("0" & Hex(ryBuffer(9)), 2) & Right("0" & Hex(ryBuffer(10)), 2), 16) & vbCrLf
                ' Bytes 9 and 10 are read as one big-endian number. For example 0x01 and 0x2C give
                ' "012C", which is 300.
                gKeySN(1) = Convert.ToInt32(Right("0" & Hex(ryBuffer(9)), 2) & Right("0" & Hex(ryBuffer(10)), 2), 16)
                rockey_str = rockey_str & "授權數量 : " & ryBuffer(11) & vbCrLf
                gKeyCRNum = ryBuffer(11)
                rockey_str = rockey_str & "版本資訊 : " & Chr((Convert.ToInt32(Mid(strTemp, 5, 2), 16)) Xor ryBuffer(12) Xor &H3E) & Chr((Convert.ToInt32(Mid(strTemp, 7, 2), 16)) Xor ryBuffer(13) Xor &H87) & Chr((Convert.ToInt32(Mid(strTemp, 1, 2), 16)) Xor ryBuffer(14) Xor &H58) & Chr((Convert.ToInt32(Mid(strTemp, 3, 2), 16)) Xor ryBuffer(15) Xor &HA8) & vbCrLf
                ' Each of the four characters comes from one hex pair of the saved first result,
                ' XORed with a buffer byte and a fixed mask. Mid at positions 5 and 7 expects
                ' eight hex digits. A shorter result gives an empty pair, Convert throws, and the
                ' outer Catch runs.
                gKeyMode = Chr((Convert.ToInt32(Mid(strTemp, 5, 2), 16)) Xor ryBuffer(12) Xor &H3E) & Chr((Convert.ToInt32(Mid(strTemp, 7, 2), 16)) Xor ryBuffer(13) Xor &H87) & Chr((Convert.ToInt32(Mid(strTemp, 1, 2), 16)) Xor ryBuffer(14) Xor &H58) & Chr((Convert.ToInt32(Mid(strTemp, 3, 2), 16)) Xor ryBuffer(15) Xor &HA8)
                rockey_str = rockey_str & "權限資訊 : " & Right("0" & Hex(ryBuffer(16)), 2) & Right("0" & Hex(ryBuffer(17)), 2) & Right("0" & Hex(ryBuffer(18)), 2) & Right("0" & Hex(ryBuffer(19)), 2) & Right("0" & Hex(ryBuffer(20)), 2) & Right("0" & Hex(ryBuffer(21)), 2) & Right("0" & Hex(ryBuffer(22)), 2) & Right("0" & Hex(ryBuffer(23)), 2)
                ' Bytes 16 to 23 become 16 hex characters, each padded to two digits, so 0x0A
                ' becomes "0A".
                gKeyPower = Right("0" & Hex(ryBuffer(16)), 2) & Right("0" & Hex(ryBuffer(17)), 2) & Right("0" & Hex(ryBuffer(18)), 2) & Right("0" & Hex(ryBuffer(19)), 2) & Right("0" & Hex(ryBuffer(20)), 2) & Right("0" & Hex(ryBuffer(21)), 2) & Right("0" & Hex(ryBuffer(22)), 2) & Right("0" & Hex(ryBuffer(23)), 2)

                p1 = Convert.ToUInt16(6)
                p2 = Convert.ToUInt16(&H69)
                p3 = Convert.ToUInt16(&H4)
                ' The buffer is swapped for the four random bytes, so the next call sends
                ' gRndCheckKey to the device.
                ryBuffer = gRndCheckKeyByte
                ' A nonzero return from this call is reported as a write failure. The key is then
                ' marked absent.
                If mi4nd.Rockey(p1, ryHandle, ryLp1, ryLp2, p2, p3, p4, p5, ryBuffer) <> 0 Then
                    Select Case gLanguageMode
                        Case "CHT"
                            MsgBox("硬體鎖寫入錯誤!!" & vbCrLf & "程式即將關閉!!", MsgBoxStyle.Exclamation, "訊息提示")
                        Case "CHS"
                            MsgBox("加密狗写入错误!!" & vbCrLf & "程序即将关闭!!", MsgBoxStyle.Exclamation, "讯息提示")
                        Case "EN"
                            MsgBox("KeyPro Write Fail!!" & vbCrLf & "Process Will Close!!", MsgBoxStyle.Exclamation, "Message")
                    End Select
                    gHasKeyPro = False
                    ' The call with p1 = 4 is made on both outcomes before the method leaves or
                    ' checks the date.
                    p1 = Convert.ToUInt16(4)
                    mi4nd.Rockey(p1, ryHandle, ryLp1, ryLp2, p2, p3, p4, p5, ryBuffer)
                    Exit Sub
                Else
                    p1 = Convert.ToUInt16(4)
                    mi4nd.Rockey(p1, ryHandle, ryLp1, ryLp2, p2, p3, p4, p5, ryBuffer)

                    ' The expiry date read from the device is compared with the local clock. A
                    ' date in the past keeps gHasKeyPro False.
                    If gKeyDate(1) < Now Then
                        Select Case gLanguageMode
                            Case "CHT"
                                EvLog.WriteEntry("硬體鎖有效期限已過!!" & vbCrLf & "服務即將關閉!!")
                            Case "CHS"
                                EvLog.WriteEntry("加密狗有效期限已过!!" & vbCrLf & "服务即将关闭!!")
                            Case "EN"
                                EvLog.WriteEntry("KeyPro Time Fail!!" & vbCrLf & "Service Will Close!!")
                        End Select

                        gHasKeyPro = False
                        Exit Sub
                    Else
                        gHasKeyPro = True
                    End If
                End If
            Else
                ' A zero first result from the device means no key is present.
                gHasKeyPro = False
                Select Case gLanguageMode
                    Case "CHT"
                        EvLog.WriteEntry("沒有任何硬體鎖!!" & vbCrLf & "服務即將關閉!!")
                    Case "CHS"
                        EvLog.WriteEntry("未插入加密狗!!" & vbCrLf & "服务即将关闭!!")
                    Case "EN"
                        EvLog.WriteEntry("Not Found KeyPro!!" & vbCrLf & "Service Will Close!!")
                End Select

            End If
        Catch ex As Exception
            ' Reached on any thrown conversion or device error. Because gHasKeyPro was reset
            ' earlier, an error from that point on leaves it False.
            Select Case gLanguageMode
                Case "CHT"
                    EvLog.WriteEntry("錯誤的硬體鎖!!" & vbCrLf & "服務即將關閉!!")
                Case "CHS"
                    EvLog.WriteEntry("错误的加密狗!!" & vbCrLf & "服务即将关闭!!")
                Case "EN"
                    EvLog.WriteEntry("KeyPro Fail!!" & vbCrLf & "Service Will Close!!")
            End Select

        End Try
    End Sub

    ''' <summary>
    ''' Returns a whole number from LowerBound to UpperBound, both included. For example (57, 48)
    ''' computes Int(10 * Rnd + 48), which gives 48 to 57. Randomize reseeds from the timer on every
    ''' call. If an exception is caught, the Long default of 0 is returned.
    ''' </summary>
    Public Function Random_Number(ByVal UpperBound As Long, ByVal LowerBound As Long) As Long
        Dim rnd_number As Long
        Try
            Randomize()
            rnd_number = Int((UpperBound - LowerBound + 1) * Rnd() + LowerBound)
            Return (rnd_number)
        Catch ex As Exception
            EvLog.WriteEntry("Random_Number Error = " & ex.Message.ToString)
        End Try
    End Function

    ''' <summary>
    ''' Adds one row to SurplusData with the current time and total minus normal minus member, for
    ''' example 100 - 40 - 10 = 50. This figure ignores CarSpaceInfo(3), so it can differ from
    ''' gFreeCarSpace. Errors are only logged.
    ''' </summary>
    Public Sub AddSurplusData()
        Dim ConnRS As New SqlConnection
        Try
            ConnRS.ConnectionString = gConnectString
            ConnRS.Open()
            Thread.Sleep(200)
            If ConnRS.State = ConnectionState.Open Then
                ' Every Cal_CarSpace* method calls this helper at its end, so each recount leaves
                ' one history row.
                Dim sqlCmd As New SqlCommand("insert SurplusData values('" & Now.ToString("yyyy/MM/dd HH:mm:ss") & "'," & CarSpaceInfo(0) - CarSpaceInfo(1) - CarSpaceInfo(2) & ")", ConnRS)
                sqlCmd.ExecuteNonQuery()
                If ConnRS.State = ConnectionState.Open Then ConnRS.Close()
            End If
        Catch ex As Exception
            EvLog.WriteEntry("AddSurplusData Error = " & ex.Message.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Sets gSQLMemberInCount from the database. It counts userinfo rows with login = 1 whose
    ''' tenancyend is no more than five days in the past. The GROUP BY on login returns at most one
    ''' row, so one Read is enough. With no matching rows the count becomes 0, but CarSpaceInfo(2)
    ''' is left unchanged in that case.
    ''' </summary>
    Public Sub GetMemberInSpace()
        Try
            ' When the marker file exists, the SQL count is skipped completely. Cal_CarSpace then
            ' keeps the member count by adding deltas instead.
            If IO.File.Exists(Application.StartupPath & "\IgnoreChMem.txt") Then Exit Sub
        Catch ex As Exception
        End Try
        Dim ConnRS As New SqlConnection
        Dim MemberInReader As SqlDataReader
        Try
            ConnRS.ConnectionString = gConnectString
            ConnRS.Open()
            Thread.Sleep(200)
            If ConnRS.State = ConnectionState.Open Then
                Dim sqlCmd As New SqlCommand("select count(userid) as memin from userinfo where login = 1 and tenancyend >= dateadd(day,-5,GETDATE()) group by login", ConnRS)
                Try
                    MemberInReader = sqlCmd.ExecuteReader
                    If MemberInReader.Read Then
                        gSQLMemberInCount = Val(MemberInReader.Item("memin").ToString)
                        CarSpaceInfo(2) = gSQLMemberInCount
                    Else
                        gSQLMemberInCount = 0
                    End If
                Catch ex As Exception
                Finally
                    MemberInReader.Close()
                    MemberInReader = Nothing
                End Try
            End If
        Catch ex As Exception
        Finally
            ' The reader and connection are closed again in their own Try blocks, so a reader that
            ' was never opened, or was already closed, does not throw out of Finally.
            Try
                MemberInReader.Close()
                MemberInReader = Nothing
            Catch ex As Exception
            End Try
            Try
                ConnRS.Close()
                ConnRS = Nothing
            Catch ex As Exception
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Applies a change in normal cars (nUse) and member cars (mUse), for example +1 on entry and
    ''' -1 on exit. It then recomputes free spaces and writes the counts to the CarSpace table. The
    ''' new numbers go to connected clients as a SpaceData message. On arrivals it also queues
    ''' low-space and burst warnings, then adds a history row and may start SpaceInfo.exe.
    ''' </summary>
    Public Sub Cal_CarSpace(ByVal nUse As Integer, ByVal mUse As Integer)
        ' Updated before each step and written into the final error log, so the log shows which
        ' step failed.
        Dim CheckIndex As Integer = 0
        Try
            ' The member count is only refreshed from SQL when the member delta is nonzero, so
            ' calls for normal cars only avoid the query.
            If mUse <> 0 Then GetMemberInSpace()
        Catch ex As Exception
        End Try
        Try
            CheckIndex = 1
            ' Works on a copy, so changes to ClientIP_Info during the broadcast do not affect the
            ' loop bounds.
            Dim tp() As String = ClientIP_Info.Clone
            CheckIndex = 2
            CarSpaceInfo(1) += nUse
            CheckIndex = 3
            ' Without the marker file the member count always comes from the last SQL count. With
            ' the marker file it is kept as a running total of mUse.
            If Not System.IO.File.Exists(Application.StartupPath & "\IgnoreChMem.txt") Then
                CheckIndex = 4
                CarSpaceInfo(2) = gSQLMemberInCount
            Else
                CheckIndex = 5
                CarSpaceInfo(2) += mUse
            End If
            ' A negative member count is folded into the normal count. For example, normal 40 and
            ' member -3 become normal 37 and member 0.
            If CarSpaceInfo(2) < 0 Then
                CheckIndex = 6
                CarSpaceInfo(1) = CarSpaceInfo(1) + CarSpaceInfo(2)
                CarSpaceInfo(2) = 0
            End If

            CheckIndex = 7

            ' Free spaces = total - normal - the larger of the member count and CarSpaceInfo(3).
            ' For example 100, 40, 10 and 20 give 100 - 40 - 20 = 40. With 25 members the result
            ' is 100 - 40 - 25 = 35.
            If CarSpaceInfo(2) < CarSpaceInfo(3) Then
                CheckIndex = 8
                gFreeCarSpace = CarSpaceInfo(0) - CarSpaceInfo(1) - CarSpaceInfo(3)
            Else
                CheckIndex = 9
                gFreeCarSpace = CarSpaceInfo(0) - CarSpaceInfo(1) - CarSpaceInfo(2)

            End If
            CheckIndex = 10
            Dim ConnRS As New SqlConnection
            ConnRS.ConnectionString = gConnectString
            CheckIndex = 11
            ConnRS.Open()
            CheckIndex = 12
            Thread.Sleep(200)
            CheckIndex = 13
            If ConnRS.State = ConnectionState.Open Then
                CheckIndex = 14
                ' There is no WHERE clause, so every row of CarSpace gets the new normal and
                ' member counts.
                Dim sqlCmd As New SqlCommand("UPDATE CarSpace SET NormalUse = " & CarSpaceInfo(1) & ",MemberUse = " & CarSpaceInfo(2), ConnRS)
                CheckIndex = 15
                sqlCmd.ExecuteNonQuery()
                CheckIndex = 16
                If ConnRS.State = ConnectionState.Open Then
                    CheckIndex = 17
                    ConnRS.Close()
                End If
            End If
            CheckIndex = 18
            ' Unlike the Special variants, this loop does not compare client keys with tp(iI).
            ' Each pass sends to every client in gClientListAllInfo, once for each entry in
            ' ClientIP_Info.
            For iI As Integer = 0 To UBound(tp)
                Try

                    For Each de As DictionaryEntry In gClientListAllInfo
                        Try
                            Dim tempPC As MyTcpClientConnection = CType(gClientListAllInfo(de.Key.ToString), MyTcpClientConnection)
                            If tempPC Is Nothing Then
                                gClientListAllInfo.Remove(de.Key.ToString)
                            Else
                                ' gParkDay 0 sends the same-day label. Any other value builds a
                                ' label that includes gParkDayHourUnit.
                                If gParkDay = 0 Then
                                    ' Fields, separated by "?": tag, total, member, normal, label,
                                    ' CarSpaceInfo(3), areas 1 to 10, then OK. Clients read the
                                    ' fields by position, so the order must stay the same.
                                    Dim tData As String = "SpaceData" & "?" & CarSpaceInfo(0) & "?" & CarSpaceInfo(2) & "?" & CarSpaceInfo(1) & "?" & "計次制收費限當天" & "?" & CarSpaceInfo(3) & "?" & gSpecialCarSpace(0) & "?" & gSpecialCarSpace(1) & "?" & gSpecialCarSpace(2) & "?" & gSpecialCarSpace(3) & "?" & gSpecialCarSpace(4) & "?" & gSpecialCarSpace(5) & "?" & gSpecialCarSpace(6) & "?" & gSpecialCarSpace(7) & "?" & gSpecialCarSpace(8) & "?" & gSpecialCarSpace(9) & "?" & "OK"
                                    tempPC.SendData(tData, 1)
                                Else
                                    Dim tData As String = "SpaceData" & "?" & CarSpaceInfo(0) & "?" & CarSpaceInfo(2) & "?" & CarSpaceInfo(1) & "?" & "計次制收費" & gParkDayHourUnit & "小時" & "?" & CarSpaceInfo(3) & "?" & gSpecialCarSpace(0) & "?" & gSpecialCarSpace(1) & "?" & gSpecialCarSpace(2) & "?" & gSpecialCarSpace(3) & "?" & gSpecialCarSpace(4) & "?" & gSpecialCarSpace(5) & "?" & gSpecialCarSpace(6) & "?" & gSpecialCarSpace(7) & "?" & gSpecialCarSpace(8) & "?" & gSpecialCarSpace(9) & "?" & "OK"
                                    tempPC.SendData(tData, 1)
                                End If
                            End If
                        Catch ex As Exception
                        End Try
                        tp(iI) = ""
                    Next
                Catch ex As Exception
                    EvLog.WriteEntry("Cal_CarSpace s0 Error = " & ex.Message.ToString)
                End Try
                ' Lets the UI process messages between client passes.
                Application.DoEvents()
            Next
            CheckIndex = 19
            ' Warnings and the arrivals log run only when at least one delta is positive, which
            ' means a car came in.
            If nUse > 0 Or mUse > 0 Then
                Try
                    ' The key is the current time to the second. A second arrival within the same
                    ' second makes Add throw. That jumps to the s1 log and skips the low-space
                    ' check for that call.
                    gCarInTimeHashtable.Add(Now.ToString("yyyyMMddHHmmss"), Now)
                    ' Queues a warning when free spaces, counted without CarSpaceInfo(3), fall to
                    ' gMinCarSpace or below. It also needs at least gSendWarningTiming minutes
                    ' since the last warning. gWarningSpaceTime is reset here, which limits how
                    ' often this fires.
                    If CarSpaceInfo(0) - CarSpaceInfo(2) - CarSpaceInfo(1) <= gMinCarSpace And DateDiff(DateInterval.Minute, gWarningSpaceTime, Now) >= gSendWarningTiming Then
                        gWarningSpaceTime = Now
                        ' Every branch queues the same text, so gWhatsAPP_Index does not change
                        ' the message.
                        Select Case gWhatsAPP_Index + 1
                            Case 1
                                Send_WhatsAPP_StateWarning_Msg_Queue.Enqueue(gParkName & " 車位數低於警示數值，僅剩餘：" & gFreeCarSpace & "個空車位可以使用， 請連線DVR檢視空車位數是否正確。")
                            Case 2
                                Send_WhatsAPP_StateWarning_Msg_Queue.Enqueue(gParkName & " 車位數低於警示數值，僅剩餘：" & gFreeCarSpace & "個空車位可以使用， 請連線DVR檢視空車位數是否正確。")
                            Case 3
                                Send_WhatsAPP_StateWarning_Msg_Queue.Enqueue(gParkName & " 車位數低於警示數值，僅剩餘：" & gFreeCarSpace & "個空車位可以使用， 請連線DVR檢視空車位數是否正確。")
                            Case 4
                                Send_WhatsAPP_StateWarning_Msg_Queue.Enqueue(gParkName & " 車位數低於警示數值，僅剩餘：" & gFreeCarSpace & "個空車位可以使用， 請連線DVR檢視空車位數是否正確。")
                            Case 5
                                Send_WhatsAPP_StateWarning_Msg_Queue.Enqueue(gParkName & " 車位數低於警示數值，僅剩餘：" & gFreeCarSpace & "個空車位可以使用， 請連線DVR檢視空車位數是否正確。")
                            Case 6
                                Send_WhatsAPP_StateWarning_Msg_Queue.Enqueue(gParkName & " 車位數低於警示數值，僅剩餘：" & gFreeCarSpace & "個空車位可以使用， 請連線DVR檢視空車位數是否正確。")
                            Case Else
                                Send_WhatsAPP_StateWarning_Msg_Queue.Enqueue(gParkName & " 車位數低於警示數值，僅剩餘：" & gFreeCarSpace & "個空車位可以使用， 請連線DVR檢視空車位數是否正確。")
                        End Select

                    End If
                Catch ex As Exception
                    EvLog.WriteEntry("Cal_CarSpace s1 Error = " & ex.Message.ToString)
                End Try
                CheckIndex = 20
                Try
                    Dim tText As String = ""
                    Dim CarInCount As Integer
                    CheckIndex = 21
                    ' Sorts each stored arrival by age. Older than 60 minutes marks it for
                    ' removal. Within gCarInMinRange minutes counts it. Anything between is
                    ' ignored. tText is overwritten each time, so at most one expired entry is
                    ' removed per call.
                    For Each de As DictionaryEntry In gCarInTimeHashtable

                        Try
                            If DateDiff(DateInterval.Minute, CType(de.Value, Date), Now) > 60 Then
                                tText = de.Key.ToString
                            ElseIf DateDiff(DateInterval.Minute, CType(de.Value, Date), Now) > gCarInMinRange Then
                            Else
                                CarInCount += 1
                            End If
                        Catch ex As Exception
                            EvLog.WriteEntry("Cal_CarSpace s2 Error = " & ex.Message.ToString)
                        End Try
                        Application.DoEvents()
                    Next
                    CheckIndex = 22
                    Try
                        If tText <> "" Then gCarInTimeHashtable.Remove(tText)
                    Catch ex As Exception

                    End Try

                    CheckIndex = 23
                    ' For example, with gCarInMinRange 10 and gCarInRangeCount 5, five arrivals in
                    ' the last 10 minutes queue a burst warning. This also needs
                    ' gSendWarningTiming minutes since the last burst warning.
                    If CarInCount >= gCarInRangeCount And DateDiff(DateInterval.Minute, gWarningSpaceRangeTime, Now) >= gSendWarningTiming Then
                        gWarningSpaceRangeTime = Now
                        Send_WhatsAPP_StateWarning_Msg_Queue.Enqueue(gParkName & " 有短時間車輛進場爆量情形，" & gCarInMinRange & "分鐘以內進場了 " & CarInCount & "台車子，目前剩餘：" & CarSpaceInfo(0) - CarSpaceInfo(2) - CarSpaceInfo(1) & "個空車位可以使用， 請注意此場地的營運狀況。")
                    End If

                Catch ex As Exception
                    EvLog.WriteEntry("Cal_CarSpace s3 Error = " & ex.Message.ToString)
                End Try
                CheckIndex = 24
            End If

            ' Runs for exits as well as entries, so every recount is logged.
            AddSurplusData()
            Try
                If gEnSpaceInfo Then
                    If IO.File.Exists(Application.StartupPath & "\SpaceInfo.exe") Then
                        ' gEVC_ParkID is passed when it is not blank. Otherwise gParkID is passed.
                        ' Total, normal and member counts follow as arguments, with no
                        ' CarSpaceInfo(3).
                        If Trim(gEVC_ParkID) = "" Then
                            Shell(Application.StartupPath & "\SpaceInfo.exe " & gParkID & " " & CarSpaceInfo(0) & " " & CarSpaceInfo(1) & " " & CarSpaceInfo(2), AppWinStyle.MinimizedFocus)
                        Else
                            Shell(Application.StartupPath & "\SpaceInfo.exe " & gEVC_ParkID & " " & CarSpaceInfo(0) & " " & CarSpaceInfo(1) & " " & CarSpaceInfo(2), AppWinStyle.MinimizedFocus)
                        End If
                    End If
                End If
            Catch ex As Exception
            End Try
        Catch ex As Exception
            EvLog.WriteEntry("Cal_CarSpace CheckIndex = " & CheckIndex & "   Error  = " & ex.Message.ToString)
        Finally
            ' Set in Finally, so the flag is raised even when an earlier step threw.
            gNeedSendToLedBox = True
        End Try
    End Sub

    ''' <summary>
    ''' Changes the remaining count of one special area and stores it in CarSpace. It then sends a
    ''' SpaceDataSpecial message to the clients whose keys contain an address from ClientIP_Info. A
    ''' negative nUse returns spaces and a positive nUse takes them. Machine IDs 1 to 10 select
    ''' areas 1 to 10, ID 0 rewrites all areas unchanged, and any other ID falls to area 10.
    ''' </summary>
    Public Sub Cal_CarSpace_Special(ByVal iMachineID As Integer, ByVal nUse As Integer)
        Try
            Dim tp() As String = ClientIP_Info.Clone
            Dim ConnRS As New SqlConnection
            ConnRS.ConnectionString = gConnectString
            ConnRS.Open()
            Thread.Sleep(200)
            If ConnRS.State = ConnectionState.Open Then
                Dim sqlCmd As SqlCommand
                Select Case iMachineID
                    Case 0
                        ' Machine ID 0 changes no count. It writes all ten in-memory values back
                        ' to the table.
                        sqlCmd = New SqlCommand("UPDATE CarSpace SET Area1 = " & gSpecialCarSpace(0) & ",Area2 = " & gSpecialCarSpace(1) & ",Area3 = " & gSpecialCarSpace(2) & ",Area4 = " & gSpecialCarSpace(3) & ",Area5 = " & gSpecialCarSpace(4) & ",Area6 = " & gSpecialCarSpace(5) & ",Area7 = " & gSpecialCarSpace(6) & ",Area8 = " & gSpecialCarSpace(7) & ",Area9 = " & gSpecialCarSpace(8) & ",Area10 = " & gSpecialCarSpace(9), ConnRS)
                    Case 1
                        ' Returns are blocked once the area is at its total, and takes are blocked
                        ' once it reaches 0. The test runs before the change, so a step larger
                        ' than 1 can pass a bound. For example 1 - 2 = -1, and 4 - (-2) = 6
                        ' against a total of 5.
                        If nUse < 0 Then
                            If gSpecialCarSpace(0) < gTotalAreaCarSpace(0) Then gSpecialCarSpace(0) -= nUse
                        Else
                            If gSpecialCarSpace(0) > 0 Then gSpecialCarSpace(0) -= nUse
                        End If
                        sqlCmd = New SqlCommand("UPDATE CarSpace SET Area1 = " & gSpecialCarSpace(0), ConnRS)
                    Case 2
                        If nUse < 0 Then
                            If gSpecialCarSpace(1) < gTotalAreaCarSpace(1) Then gSpecialCarSpace(1) -= nUse
                        Else
                            If gSpecialCarSpace(1) > 0 Then gSpecialCarSpace(1) -= nUse
                        End If
                        sqlCmd = New SqlCommand("UPDATE CarSpace SET Area2 = " & gSpecialCarSpace(1), ConnRS)
                    Case 3
                        If nUse < 0 Then
                            If gSpecialCarSpace(2) < gTotalAreaCarSpace(2) Then gSpecialCarSpace(2) -= nUse
                        Else
                            If gSpecialCarSpace(2) > 0 Then gSpecialCarSpace(2) -= nUse
                        End If
                        sqlCmd = New SqlCommand("UPDATE CarSpace SET Area3 = " & gSpecialCarSpace(2), ConnRS)
                    Case 4
                        If nUse < 0 Then
                            If gSpecialCarSpace(3) < gTotalAreaCarSpace(3) Then gSpecialCarSpace(3) -= nUse
                        Else
                            If gSpecialCarSpace(3) > 0 Then gSpecialCarSpace(3) -= nUse
                        End If
                        sqlCmd = New SqlCommand("UPDATE CarSpace SET Area4 = " & gSpecialCarSpace(3), ConnRS)
                    Case 5
                        If nUse < 0 Then
                            If gSpecialCarSpace(4) < gTotalAreaCarSpace(4) Then gSpecialCarSpace(4) -= nUse
                        Else
                            If gSpecialCarSpace(4) > 0 Then gSpecialCarSpace(4) -= nUse
                        End If
                        sqlCmd = New SqlCommand("UPDATE CarSpace SET Area5 = " & gSpecialCarSpace(4), ConnRS)
                    Case 6
                        If nUse < 0 Then
                            If gSpecialCarSpace(5) < gTotalAreaCarSpace(5) Then gSpecialCarSpace(5) -= nUse
                        Else
                            If gSpecialCarSpace(5) > 0 Then gSpecialCarSpace(5) -= nUse
                        End If
                        sqlCmd = New SqlCommand("UPDATE CarSpace SET Area6 = " & gSpecialCarSpace(5), ConnRS)
                    Case 7
                        If nUse < 0 Then
                            If gSpecialCarSpace(6) < gTotalAreaCarSpace(6) Then gSpecialCarSpace(6) -= nUse
                        Else
                            If gSpecialCarSpace(6) > 0 Then gSpecialCarSpace(6) -= nUse
                        End If
                        sqlCmd = New SqlCommand("UPDATE CarSpace SET Area7 = " & gSpecialCarSpace(6), ConnRS)
                    Case 8
                        If nUse < 0 Then
                            If gSpecialCarSpace(7) < gTotalAreaCarSpace(7) Then gSpecialCarSpace(7) -= nUse
                        Else
                            If gSpecialCarSpace(7) > 0 Then gSpecialCarSpace(7) -= nUse
                        End If
                        sqlCmd = New SqlCommand("UPDATE CarSpace SET Area8 = " & gSpecialCarSpace(7), ConnRS)
                    Case 9
                        If nUse < 0 Then
                            If gSpecialCarSpace(8) < gTotalAreaCarSpace(8) Then gSpecialCarSpace(8) -= nUse
                        Else
                            If gSpecialCarSpace(8) > 0 Then gSpecialCarSpace(8) -= nUse
                        End If
                        sqlCmd = New SqlCommand("UPDATE CarSpace SET Area9 = " & gSpecialCarSpace(8), ConnRS)
                    Case 10
                        If nUse < 0 Then
                            If gSpecialCarSpace(9) < gTotalAreaCarSpace(9) Then gSpecialCarSpace(9) -= nUse
                        Else
                            If gSpecialCarSpace(9) > 0 Then gSpecialCarSpace(9) -= nUse
                        End If
                        sqlCmd = New SqlCommand("UPDATE CarSpace SET Area10 = " & gSpecialCarSpace(9), ConnRS)
                    ' Any ID outside 0 to 10 is treated as area 10.
                    Case Else
                        If nUse < 0 Then
                            If gSpecialCarSpace(9) < gTotalAreaCarSpace(9) Then gSpecialCarSpace(9) -= nUse
                        Else
                            If gSpecialCarSpace(9) > 0 Then gSpecialCarSpace(9) -= nUse
                        End If
                        sqlCmd = New SqlCommand("UPDATE CarSpace SET Area10 = " & gSpecialCarSpace(9), ConnRS)
                End Select
                sqlCmd.ExecuteNonQuery()
                If ConnRS.State = ConnectionState.Open Then ConnRS.Close()
            End If
            For iI As Integer = 0 To UBound(tp)
                Try
                    For Each de As DictionaryEntry In gClientListAllInfo
                        ' Only the part of a ClientIP_Info entry before its first "?" is matched,
                        ' and it only has to appear somewhere in the client key.
                        If InStr(de.Key.ToString, tp(iI).Split("?"c)(0)) <> 0 Then
                            Try
                                Dim tempPC As MyTcpClientConnection = CType(gClientListAllInfo(de.Key.ToString), MyTcpClientConnection)
                                If tempPC Is Nothing Then
                                    gClientListAllInfo.Remove(de.Key.ToString)
                                Else
                                    If gParkDay = 0 Then
                                        Dim tData As String = "SpaceDataSpecial" & "?" & CarSpaceInfo(0) & "?" & CarSpaceInfo(2) & "?" & CarSpaceInfo(1) & "?" & "計次制收費限當天" & "?" & CarSpaceInfo(3) & "?" & gSpecialCarSpace(0) & "?" & gSpecialCarSpace(1) & "?" & gSpecialCarSpace(2) & "?" & gSpecialCarSpace(3) & "?" & gSpecialCarSpace(4) & "?" & gSpecialCarSpace(5) & "?" & gSpecialCarSpace(6) & "?" & gSpecialCarSpace(7) & "?" & gSpecialCarSpace(8) & "?" & gSpecialCarSpace(9) & "?" & "OK"
                                        tempPC.SendData(tData, 1)
                                    Else
                                        Dim tData As String = "SpaceDataSpecial" & "?" & CarSpaceInfo(0) & "?" & CarSpaceInfo(2) & "?" & CarSpaceInfo(1) & "?" & "計次制收費" & gParkDayHourUnit & "小時" & "?" & CarSpaceInfo(3) & "?" & gSpecialCarSpace(0) & "?" & gSpecialCarSpace(1) & "?" & gSpecialCarSpace(2) & "?" & gSpecialCarSpace(3) & "?" & gSpecialCarSpace(4) & "?" & gSpecialCarSpace(5) & "?" & gSpecialCarSpace(6) & "?" & gSpecialCarSpace(7) & "?" & gSpecialCarSpace(8) & "?" & gSpecialCarSpace(9) & "?" & "OK"
                                        tempPC.SendData(tData, 1)
                                    End If
                                End If
                            Catch ex As Exception
                            End Try
                            tp(iI) = ""
                        End If
                    Next
                Catch ex As Exception
                End Try
                Application.DoEvents()
            Next
            AddSurplusData()
        Catch ex As Exception
            EvLog.WriteEntry("Cal_CarSpace_Special Error = " & ex.Message.ToString)
        Finally
            gNeedSendToLedBox = True
        End Try
    End Sub

    ''' <summary>
    ''' The member version of Cal_CarSpace_Special. It adds nUse to the member count, both in memory
    ''' and as a relative change to MemberUse in SQL. It subtracts nUse from the chosen area, then
    ''' sends the same SpaceDataSpecial message to matching clients.
    ''' </summary>
    Public Sub Cal_CarSpace_Special_VIP(ByVal iMachineID As Integer, ByVal nUse As Integer)
        Try
            Dim tp() As String = ClientIP_Info.Clone
            ' Changed before the connection opens, so if the open fails the in-memory member count
            ' has moved but the table has not.
            CarSpaceInfo(2) += nUse
            Dim ConnRS As New SqlConnection
            ConnRS.ConnectionString = gConnectString
            ConnRS.Open()
            Thread.Sleep(200)
            If ConnRS.State = ConnectionState.Open Then
                Dim sqlCmd As SqlCommand
                ' The cases are strings, but iMachineID is an Integer. VB converts them for the
                ' comparison, so 3 matches "3". Anything else, 0 included, falls to area 10.
                Select Case iMachineID
                    Case "1"
                        ' The only check is that the area is not already negative. An area at 0
                        ' with nUse 1 goes to -1.
                        If gSpecialCarSpace(0) >= 0 Then
                            gSpecialCarSpace(0) -= nUse

                        End If
                        ' MemberUse = MemberUse + nUse changes the stored value in place rather
                        ' than writing CarSpaceInfo(2). Memory and table stay in step only if they
                        ' started equal.
                        sqlCmd = New SqlCommand("UPDATE CarSpace SET Area1 = " & gSpecialCarSpace(0) & ",MemberUse = MemberUse + " & nUse, ConnRS)
                    Case "2"
                        If gSpecialCarSpace(1) >= 0 Then gSpecialCarSpace(1) -= nUse
                        sqlCmd = New SqlCommand("UPDATE CarSpace SET Area2 = " & gSpecialCarSpace(1) & ",MemberUse = MemberUse + " & nUse, ConnRS)
                    Case "3"
                        If gSpecialCarSpace(2) >= 0 Then gSpecialCarSpace(2) -= nUse
                        sqlCmd = New SqlCommand("UPDATE CarSpace SET Area3 = " & gSpecialCarSpace(2) & ",MemberUse = MemberUse + " & nUse, ConnRS)
                    Case "4"
                        If gSpecialCarSpace(3) >= 0 Then gSpecialCarSpace(3) -= nUse
                        sqlCmd = New SqlCommand("UPDATE CarSpace SET Area4 = " & gSpecialCarSpace(3) & ",MemberUse = MemberUse + " & nUse, ConnRS)
                    Case "5"
                        If gSpecialCarSpace(4) >= 0 Then gSpecialCarSpace(4) -= nUse
                        sqlCmd = New SqlCommand("UPDATE CarSpace SET Area5 = " & gSpecialCarSpace(4) & ",MemberUse = MemberUse + " & nUse, ConnRS)
                    Case "6"
                        If gSpecialCarSpace(5) >= 0 Then gSpecialCarSpace(5) -= nUse
                        sqlCmd = New SqlCommand("UPDATE CarSpace SET Area6 = " & gSpecialCarSpace(5) & ",MemberUse = MemberUse + " & nUse, ConnRS)
                    Case "7"
                        If gSpecialCarSpace(6) >= 0 Then gSpecialCarSpace(6) -= nUse
                        sqlCmd = New SqlCommand("UPDATE CarSpace SET Area7 = " & gSpecialCarSpace(6) & ",MemberUse = MemberUse + " & nUse, ConnRS)
                    Case "8"
                        If gSpecialCarSpace(7) >= 0 Then gSpecialCarSpace(7) -= nUse
                        sqlCmd = New SqlCommand("UPDATE CarSpace SET Area8 = " & gSpecialCarSpace(7) & ",MemberUse = MemberUse + " & nUse, ConnRS)
                    Case "9"
                        If gSpecialCarSpace(8) >= 0 Then gSpecialCarSpace(8) -= nUse
                        sqlCmd = New SqlCommand("UPDATE CarSpace SET Area9 = " & gSpecialCarSpace(8) & ",MemberUse = MemberUse + " & nUse, ConnRS)
                    Case "10"
                        If gSpecialCarSpace(9) >= 0 Then gSpecialCarSpace(9) -= nUse
                        sqlCmd = New SqlCommand("UPDATE CarSpace SET Area10 = " & gSpecialCarSpace(9) & ",MemberUse = MemberUse + " & nUse, ConnRS)
                    Case Else
                        If gSpecialCarSpace(9) >= 0 Then gSpecialCarSpace(9) -= nUse
                        sqlCmd = New SqlCommand("UPDATE CarSpace SET Area10 = " & gSpecialCarSpace(9) & ",MemberUse = MemberUse + " & nUse, ConnRS)

                End Select
                sqlCmd.ExecuteNonQuery()
                If ConnRS.State = ConnectionState.Open Then ConnRS.Close()
            End If
            For iI As Integer = 0 To UBound(tp)
                Try
                    For Each de As DictionaryEntry In gClientListAllInfo
                        If InStr(de.Key.ToString, tp(iI).Split("?"c)(0)) <> 0 Then
                            Try
                                Dim tempPC As MyTcpClientConnection = CType(gClientListAllInfo(de.Key.ToString), MyTcpClientConnection)
                                If tempPC Is Nothing Then
                                    gClientListAllInfo.Remove(de.Key.ToString)
                                Else
                                    If gParkDay = 0 Then
                                        Dim tData As String = "SpaceDataSpecial" & "?" & CarSpaceInfo(0) & "?" & CarSpaceInfo(2) & "?" & CarSpaceInfo(1) & "?" & "計次制收費限當天" & "?" & CarSpaceInfo(3) & "?" & gSpecialCarSpace(0) & "?" & gSpecialCarSpace(1) & "?" & gSpecialCarSpace(2) & "?" & gSpecialCarSpace(3) & "?" & gSpecialCarSpace(4) & "?" & gSpecialCarSpace(5) & "?" & gSpecialCarSpace(6) & "?" & gSpecialCarSpace(7) & "?" & gSpecialCarSpace(8) & "?" & gSpecialCarSpace(9) & "?" & "OK"
                                        tempPC.SendData(tData, 1)
                                    Else
                                        Dim tData As String = "SpaceDataSpecial" & "?" & CarSpaceInfo(0) & "?" & CarSpaceInfo(2) & "?" & CarSpaceInfo(1) & "?" & "計次制收費" & gParkDayHourUnit & "小時" & "?" & CarSpaceInfo(3) & "?" & gSpecialCarSpace(0) & "?" & gSpecialCarSpace(1) & "?" & gSpecialCarSpace(2) & "?" & gSpecialCarSpace(3) & "?" & gSpecialCarSpace(4) & "?" & gSpecialCarSpace(5) & "?" & gSpecialCarSpace(6) & "?" & gSpecialCarSpace(7) & "?" & gSpecialCarSpace(8) & "?" & gSpecialCarSpace(9) & "?" & "OK"
                                        tempPC.SendData(tData, 1)
                                    End If
                                End If
                            Catch ex As Exception
                            End Try
                            tp(iI) = ""
                        End If
                    Next
                Catch ex As Exception
                End Try
                Application.DoEvents()
            Next
            AddSurplusData()
        Catch ex As Exception
            EvLog.WriteEntry("Cal_CarSpace_Special_VIP Error = " & ex.Message.ToString)
        Finally
            gNeedSendToLedBox = True
        End Try
    End Sub

    ''' <summary>
    ''' Returns the first address the DNS lookup gives for this machine's name. On failure it
    ''' returns an empty string rather than throwing.
    ''' </summary>
    Public Function JLGetIP() As String
        Dim sTempIp As String = ""
        Try
            Dim myIpHost As System.Net.IPHostEntry = System.Net.Dns.GetHostByName(Environment.MachineName)
            Dim myIpAdress As System.Net.IPAddress() = myIpHost.AddressList
            sTempIp = (myIpAdress(0)).ToString
        Catch ex As Exception
        Finally
            JLGetIP = sTempIp
        End Try
    End Function

    ''' <summary>
    ''' Busy-waits for interval milliseconds and pumps UI messages throughout. Event handlers can
    ''' therefore run inside the wait, and other code can be re-entered.
    ''' </summary>
    Public Sub wait(ByVal interval As Integer)
        Try
            Dim sw As New Stopwatch
            sw.Start()
            Do While sw.ElapsedMilliseconds < interval
                Application.DoEvents()
            Loop
            sw.Stop()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Returns four digits. Rnd * 10000 rounds to 0 to 10000, so 0.0423 gives 423, which becomes
    ''' "0423". The value 10000 is cut to its last four digits, "0000".
    ''' </summary>
    Public Function RndCheckNum() As String
        Try
            Randomize()
        Catch ex As Exception
        Finally
            RndCheckNum = Right("0000" & CInt(Rnd() * 10000).ToString, 4)
        End Try
    End Function

    ''' <summary>
    ''' Downloads the file at _ftpDownloadPath into _FileName, using the gEPayFTP credentials. It
    ''' copies in 2 KB chunks until a read returns 0. FileMode.Create replaces any existing file.
    ''' There is no Try, so network and file errors go to the caller.
    ''' </summary>
    Public Sub FTP_DownloadFile(ByVal _FileName As String, ByVal _ftpDownloadPath As String)
        Dim ftpRequest As Net.FtpWebRequest = Net.WebRequest.Create(_ftpDownloadPath)
        ftpRequest.Credentials = New System.Net.NetworkCredential(gEPayFTP_ID, gEPayFTP_PW)
        ftpRequest.KeepAlive = False
        ftpRequest.UseBinary = True
        ftpRequest.Method = Net.WebRequestMethods.Ftp.DownloadFile
        Using ftpResponse As Net.FtpWebResponse = ftpRequest.GetResponse
            Using responseStream As IO.Stream = ftpResponse.GetResponseStream
                Using fs As New IO.FileStream(_FileName, IO.FileMode.Create)
                    Dim buffer(2047) As Byte
                    Dim read As Integer = 0
                    Do
                        read = responseStream.Read(buffer, 0, buffer.Length)
                        fs.Write(buffer, 0, read)
                    Loop Until read = 0
                    responseStream.Close()
                    fs.Flush()
                    fs.Close()
                End Using
                responseStream.Close()
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' Lists the names in an FTP directory and adds each line to DownLoad_BL_Txt for later
    ''' processing. It uses the credentials stored by setCredentials, so that must be called first.
    ''' Errors show a message box instead of being thrown.
    ''' </summary>
    Public Sub GetDirectory(_ftpPath As String)
        Dim ftpFolders As New System.Collections.Generic.List(Of String)
        Try
            'Create the file listing request
            Dim ftpRequest As Net.FtpWebRequest = CType(Net.WebRequest.Create(_ftpPath), Net.FtpWebRequest)
            ftpRequest.KeepAlive = False
            ftpRequest.Method = Net.WebRequestMethods.Ftp.ListDirectory
            ftpRequest.Credentials = _credentials
            'Get Filetp response and retrieve the response stream
            Dim ftpResponse As Net.FtpWebResponse = CType(ftpRequest.GetResponse, Net.FtpWebResponse)
            Dim ftpStream As IO.Stream = ftpResponse.GetResponseStream
            Using sr As New IO.StreamReader(ftpStream)
                ' Reads until Peek reports end of stream, so each name in the listing becomes one
                ' queue entry.
                Do Until sr.Peek = -1
                    DownLoad_BL_Txt.Enqueue(sr.ReadLine)
                Loop
            End Using
            ftpResponse.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Directory Fetch Error: ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Only GetDirectory reads this. It stays Nothing until setCredentials runs.
    ''' </summary>
    Private _credentials As Net.NetworkCredential
    Public Sub setCredentials(ByVal _FTPUser As String, _FTPPass As String)
        _credentials = New Net.NetworkCredential(_FTPUser, _FTPPass)
    End Sub

    ''' <summary>
    ''' Uploads a local file to the gEPayFTP_IP server and deletes the local copy once the upload
    ''' finishes. True means uploaded, or that no server is configured. False means the upload threw
    ''' and the local file is kept.
    ''' </summary>
    Public Function FTP_UploadFile(ByVal _FileName As String, _UploadPath As String) As Boolean
        ' An empty server setting counts as success, so callers treat the file as done even though
        ' nothing was sent.
        If gEPayFTP_IP = "" Then Return True
        _UploadPath = "ftp://" + gEPayFTP_IP + "/" + _UploadPath
        Dim _FTPUser As String = gEPayFTP_ID
        Dim _FTPPass As String = gEPayFTP_PW
        ' Creating this FileInfo does not open the file. The later OpenRead and the Length read
        ' both sit outside the Try, so a missing file throws to the caller.
        Dim fFile As New FileInfo(_FileName)
        '  ftp作業
        Dim ftp As System.Net.FtpWebRequest = DirectCast(System.Net.FtpWebRequest.Create(New System.Uri(_UploadPath)), System.Net.FtpWebRequest)
        ftp.Credentials = New System.Net.NetworkCredential(_FTPUser, _FTPPass)
        '  不保持連線
        ftp.KeepAlive = False
        '  逾時時間
        ftp.Timeout = 20000
        '  以二進位模式傳輸
        ftp.Method = System.Net.WebRequestMethods.Ftp.UploadFile
        '  指定檔案 Binary (例如: image or *.exe)
        ftp.UseBinary = True
        '  檔案大小
        ftp.ContentLength = fFile.Length
        '  傳輸緩衝器為2 kbytes
        Dim iBufferSize As Integer = 2048
        Dim byContent(iBufferSize - 1) As Byte
        Dim iReadSize As Integer
        Dim fs As System.IO.FileStream = fFile.OpenRead()
        Try
            Dim strm As System.IO.Stream = ftp.GetRequestStream
            iReadSize = fs.Read(byContent, 0, iBufferSize)
            ' 逐一以buffer讀取，並使用迴圈將檔案內容上傳至遠端
            Do While (iReadSize <> 0)
                strm.Write(byContent, 0, iReadSize)
                iReadSize = fs.Read(byContent, 0, iBufferSize)
            Loop
            strm.Close()
            strm.Dispose()
            fs.Close()
            fs.Dispose()
            ' The local file is deleted only after every chunk has been written and both streams
            ' are closed.
            fFile.Delete()
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Same as FTP_UploadFile, but it always connects to port 64109 on the configured host. The
    ''' whole body is wrapped, so an early error returns the default False instead of throwing.
    ''' </summary>
    Public Function FTP_UploadFile_UpDataFTP(ByVal _FileName As String, _UploadPath As String) As Boolean
        Try
            If gEPayFTP_IP = "" Then Return True
            _UploadPath = "ftp://" + gEPayFTP_IP.Split(":")(0) + ":64109" + "/" + _UploadPath
            Dim _FTPUser As String = gEPayFTP_ID
            Dim _FTPPass As String = gEPayFTP_PW
            Dim fFile As New FileInfo(_FileName)
            '  ftp作業
            Dim ftp As System.Net.FtpWebRequest = DirectCast(System.Net.FtpWebRequest.Create(New System.Uri(_UploadPath)), System.Net.FtpWebRequest)
            ftp.Credentials = New System.Net.NetworkCredential(_FTPUser, _FTPPass)
            '  不保持連線
            ftp.KeepAlive = False
            '  逾時時間
            ftp.Timeout = 20000
            '  以二進位模式傳輸
            ftp.Method = System.Net.WebRequestMethods.Ftp.UploadFile
            '  指定檔案 Binary (例如: image or *.exe)
            ftp.UseBinary = True
            '  檔案大小
            ftp.ContentLength = fFile.Length
            '  傳輸緩衝器為2 kbytes
            Dim iBufferSize As Integer = 2048
            Dim byContent(iBufferSize - 1) As Byte
            Dim iReadSize As Integer
            Dim Lockfs As System.IO.FileStream = fFile.OpenRead()
            Try
                Dim strm As System.IO.Stream = ftp.GetRequestStream

                iReadSize = Lockfs.Read(byContent, 0, iBufferSize)
                ' 逐一以buffer讀取，並使用迴圈將檔案內容上傳至遠端
                Do While (iReadSize <> 0)
                    strm.Write(byContent, 0, iReadSize)
                    iReadSize = Lockfs.Read(byContent, 0, iBufferSize)
                Loop
                strm.Close()
                strm.Dispose()
                Lockfs.Close()
                Lockfs.Dispose()
                fFile.Delete()
                Return True
            Catch ex As Exception
                Return False
            End Try
        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' Converts Unix seconds to local time by adding the seconds to the 1970 epoch and then 480
    ''' minutes, which is UTC+8. For example 3600 gives 01:00 UTC, shown as 09:00. ToUnixTime
    ''' reverses this.
    ''' </summary>
    Public Function FromUnixTime(ByVal sUnixTime As ULong) As Date
        Dim origin As Date = New Date(1970, 1, 1, 0, 0, 0, 0)
        FromUnixTime = origin.AddSeconds(sUnixTime)
        FromUnixTime = DateAdd("n", 480, FromUnixTime)

    End Function

    ''' <summary>
    ''' The reverse of FromUnixTime. It takes 480 minutes off before counting whole seconds from the
    ''' epoch, so a value produced by FromUnixTime converts back to the same number of seconds.
    ''' </summary>
    Public Function ToUnixTime(ByVal STime As Date) As Long
        Dim origin As New Date(1970, 1, 1, 0, 0, 0, 0)
        STime = DateAdd("n", -480, STime)
        ToUnixTime = DateDiff("s", origin, STime)
    End Function

    ''' <summary>
    ''' Makes a four-digit code from characters 48 to 57, which are '0' to '9'. It draws again until
    ''' the code is not yet in gRanPlateNum, then records it there so no later call returns it
    ''' again.
    ''' </summary>
    Public Function AutoCreatePlate() As String
        Try
            Dim tempText As String
            Do
                tempText = Chr(Random_Number(57, 48))
                tempText &= Chr(Random_Number(57, 48))
                tempText &= Chr(Random_Number(57, 48))
                tempText &= Chr(Random_Number(57, 48))
                If Not gRanPlateNum.Contains(tempText) Then
                    gRanPlateNum.Add(tempText, "")
                    AutoCreatePlate = tempText
                    Exit Function
                End If
            Loop
        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' Adds placeholder UserData rows MC01 to MC64, with a fixed old login time and zero amounts.
    ''' Each insert has its own Try, so a row that already exists or fails does not stop the rest.
    ''' </summary>
    Public Sub Add_MC_Data()
        Dim ConnRS As New SqlConnection
        Try
            ConnRS.ConnectionString = gConnectString
            ConnRS.Open()
            Thread.Sleep(200)
            If ConnRS.State = ConnectionState.Open Then
                Dim sqlCmd As SqlCommand
                Dim SQLstr As String
                For ix As Integer = 1 To 64
                    ' Pads the index to two digits, so ix = 7 gives 'MC07' and ix = 64 gives
                    ' 'MC64'.
                    SQLstr = "Insert UserData (UserID,LogInTime,ParkMode,PhotoPath,Pay,PayTemp,BateTime,BateMoney,NeedPay) Values (" & "'MC" & Right("0" & ix.ToString, 2) & "','2000/01/01 00:00:00','計時制','',0,0,0,0,0)"
                    Try
                        sqlCmd = New SqlCommand(SQLstr, ConnRS)
                        sqlCmd.ExecuteNonQuery()
                    Catch ex As Exception

                    End Try
                Next
            End If
        Catch ex As Exception
            EvLog.WriteEntry("Add_MC_Data Error = " & ex.Message.ToString)
        Finally
            If ConnRS.State = ConnectionState.Open Then ConnRS.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Reads each MC user's login time into gMC_Login_Time as yyyy-MM-dd HH:mm:ss text, using the
    ''' two digits after "MC" as the index. Rows whose digits read as 0, or whose time cannot be
    ''' converted, are skipped.
    ''' </summary>
    Public Sub Load_MC_Data()
        Dim ConnRS As New SqlConnection
        Try
            ConnRS.ConnectionString = gConnectString
            ConnRS.Open()
            Thread.Sleep(200)
            If ConnRS.State = ConnectionState.Open Then
                Dim sqlCmd As SqlCommand
                Dim MCReader As SqlDataReader
                Dim SQLstr As String = "Select * From UserData Where UserID Like 'MC%' order by UserID"
                sqlCmd = New SqlCommand(SQLstr, ConnRS)
                MCReader = sqlCmd.ExecuteReader
                Try
                    While MCReader.Read
                        ' Characters 3 and 4 of the ID give the slot. For example "MC07" gives
                        ' Val("07") = 7, so it fills gMC_Login_Time(7).
                        If Val(Mid(MCReader.Item("UserID").ToString, 3, 2)) <> 0 Then
                            Try
                                gMC_Login_Time(Val(Mid(MCReader.Item("UserID").ToString, 3, 2))) = CType(MCReader.Item("LogInTime"), Date).ToString("yyyy-MM-dd HH:mm:ss")
                            Catch ex As Exception
                            End Try
                        End If
                    End While
                Catch ex As Exception
                Finally
                    MCReader.Close()
                    MCReader = Nothing
                End Try
            End If
        Catch ex As Exception
            EvLog.WriteEntry("AddSurplusData Error = " & ex.Message.ToString)
        Finally
            If ConnRS.State = ConnectionState.Open Then ConnRS.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Builds a comma-separated list of quoted SQL LIKE patterns that match the plate with one
    ''' character wrong or one extra. Trace for "ABC": the first loop replaces each character with
    ''' _, giving '_BC', 'A_C', 'AB_'. The second inserts _ at each position, giving '_ABC', 'A_BC',
    ''' 'AB_C', 'ABC_'. Every pattern, the last included, ends with a comma. If an error is caught,
    ''' only the quoted plate is returned.
    ''' </summary>
    Public Function Split_Member_Plate(ByVal sPlate As String) As String
        Try
            Dim tempCount As Integer
            Dim tPCOUNT As Integer = sPlate.Length
            For tempCount = 1 To tPCOUNT
                If tempCount = 1 Then
                    Split_Member_Plate = "'_" & Mid(sPlate, 2, sPlate.Length - 1) & "',"
                Else
                    Split_Member_Plate = Split_Member_Plate & "'" & Mid(sPlate, 1, tempCount - 1) & "_" & Mid(sPlate, tempCount + 1, sPlate.Length - 2) & "',"
                End If
            Next
            tPCOUNT = sPlate.Length
            For tempCount = 0 To tPCOUNT
                If tempCount = 0 Then
                    Split_Member_Plate = Split_Member_Plate & "'_" & sPlate & "',"
                Else
                    Split_Member_Plate = Split_Member_Plate & "'" & Left(sPlate, tempCount) & "_" & Right(sPlate, (sPlate.Length - tempCount)) & "',"
                End If
            Next
        Catch ex As Exception
            Split_Member_Plate = "'" & sPlate & "'"
        End Try

    End Function

    ''' <summary>
    ''' Makes an encrypted QR code value from ParkID and the current time, stores it in
    ''' WaWa_QRCode_Detail for UserID and returns it. It returns an empty string if the connection,
    ''' encryption or insert fails. This call also sets the shared TripleDes key and IV that
    ''' EncryptData and DecryptData use.
    ''' </summary>
    Public Function Add_WaWa_QRCode_Detail(ByVal ParkID As String, ByVal UserID As String) As String
        Dim ConnRS As New SqlConnection
        Dim sqlCmd As SqlCommand
        Dim sSQLstr As String
        Dim MemberReader As SqlDataReader
        Dim tempCount = 0
        Dim CheckIndex As Integer
        Dim tempText As String = ""
        Dim tempKey As String
        Dim tempQRC As String
        Dim temp65i As String
        Dim result As String = ""
        Try
            ConnRS.ConnectionString = gConnectString
            ConnRS.Open()
            tempKey = ParkID & "YOUR_QR_KEY" '//亂數金鑰

            tempQRC = ParkID & Now.ToString("yyyyMMddHHmmss")
            ' The key is the SHA-1 of ParkID plus fixed text, cut or padded to the cipher's key
            ' size in bytes. Different parks therefore get different keys.
            TripleDes.Key = TruncateHash(tempKey, TripleDes.KeySize \ 8) '////設定DES密碼表
            ' The IV comes from the same function with a fixed input, so it is the same on every
            ' call.
            TripleDes.IV = TruncateHash("", TripleDes.BlockSize \ 8)  '//設定DES密碼表

            temp65i = EncryptData(tempQRC)
            ' Only UserID is passed as a parameter. The time and the Base64 value are built into
            ' the SQL text.
            sSQLstr = "Insert Into WaWa_QRCode_Detail values(@UserID,'" & Now.ToString("yyyy/MM/dd HH:mm:ss") & "','','" & temp65i & "',0)"
            sqlCmd = New SqlCommand(sSQLstr, ConnRS)
            sqlCmd.Parameters.AddWithValue("@UserID", If(UserID, ""))
            ' ExecuteNonQuery returns the rows affected. Any nonzero count reads as True and makes
            ' the code the result.
            If sqlCmd.ExecuteNonQuery Then
                result = temp65i
            End If
            Application.DoEvents()

        Catch ex As Exception
        Finally
            ConnRS.Close()
            Add_WaWa_QRCode_Detail = result
        End Try
    End Function

    ''' <summary>
    ''' Encrypts the UTF-16 bytes of plaintext with the shared TripleDes Key and IV and returns
    ''' Base64. FlushFinalBlock writes the padded last block, and ms must be read only after that.
    ''' </summary>
    Public Function EncryptData(plaintext As String) As String
        Dim plaintextBytes As Byte() = Encoding.Unicode.GetBytes(plaintext)
        Dim ms As New MemoryStream
        Dim encStream As New CryptoStream(ms, TripleDes.CreateEncryptor(), System.Security.Cryptography.CryptoStreamMode.Write)

        encStream.Write(plaintextBytes, 0, plaintextBytes.Length)
        encStream.FlushFinalBlock()

        Return Convert.ToBase64String(ms.ToArray)
    End Function

    ''' <summary>
    ''' Reverses EncryptData. It decodes Base64, decrypts with the current TripleDes Key and IV, and
    ''' reads the result as UTF-16. It gives the original text only if the same Key and IV are still
    ''' set, and throws on bad Base64 or bad padding.
    ''' </summary>
    Public Function DecryptData(encryptedtext As String) As String
        Dim encryptedBytes As Byte() = Convert.FromBase64String(encryptedtext)
        Dim ms As New MemoryStream
        Dim decStream As New CryptoStream(ms, TripleDes.CreateDecryptor(), System.Security.Cryptography.CryptoStreamMode.Write)

        decStream.Write(encryptedBytes, 0, encryptedBytes.Length)
        decStream.FlushFinalBlock()

        Return Encoding.Unicode.GetString(ms.ToArray)
    End Function

    ''' <summary>
    ''' Hashes the UTF-16 bytes of key with SHA-1 (20 bytes) and resizes the result to length bytes.
    ''' </summary>
    Private Function TruncateHash(key As String, length As Integer) As Byte()

        Dim sha1 As New SHA1CryptoServiceProvider
        '//密碼長度處理
        Dim rawResult = sha1.ComputeHash(Encoding.Unicode.GetBytes(key))
        ' ReDim Preserve keeps the leading bytes. A shorter length cuts the hash, for example 8
        ' bytes keeps the first 8. A longer one pads with zero bytes, so 24 gives the 20 hash
        ' bytes plus 4 zeros.
        ReDim Preserve rawResult(length - 1)

        Return rawResult
    End Function

    ''' <summary>
    ''' Returns True for any input, so every VIP serial passes.
    ''' </summary>
    Public Function MLD_VIP(ByVal sVIPSN As String) As Boolean
        Return True
    End Function


    ''' <summary>
    ''' Writes a parking-availability XML document for the site to Report\PingTung.XML, following
    ''' the standard parking schema named in its namespace. It reports the total from
    ''' CarSpaceInfo(0), a capped free count, and fixed service, full and charge status values.
    ''' Errors are shown in a message box.
    ''' </summary>
    Public Sub Create_PT_CarSpace()
        Try


            Dim xd As New Xml.XmlDocument
            Dim xe As Xml.XmlElement
            xe = xd.CreateElement("ParkingAvailabilityList")
            xe.SetAttribute("xmlns", "https://traffic.transportdata.tw/standard/parking/schema/")
            xe.SetAttribute("xmlns:xsi", "http://www.w3.org/2001/XMLSchema-instance")
            ' This overload puts schemaLocation in the XML Schema instance namespace, which is
            ' declared on the previous line.
            xe.SetAttribute("schemaLocation", "http://www.w3.org/2001/XMLSchema-instance", "https://traffic.transportdata.tw/standard/parking/schema/")


            Dim xe2 As Xml.XmlElement
            Dim xe3 As Xml.XmlElement
            Dim xe4 As Xml.XmlElement

            xe2 = xd.CreateElement("UpdateTime")
            ' Times are written with a fixed +08:00 offset, the same UTC+8 offset FromUnixTime
            ' uses.
            xe2.InnerText = Now.ToString("yyyy-MM-ddTHH:mm:ss+08:00")
            xe.AppendChild(xe2)
            xe2 = xd.CreateElement("UpdateInterval")
            xe2.InnerText = "86400"
            xe.AppendChild(xe2)
            xe2 = xd.CreateElement("AuthorityCode")
            xe2.InnerText = "PIF"
            xe.AppendChild(xe2)
            xe2 = xd.CreateElement("ParkingAvailabilities")

            xe.AppendChild(xe2)
            xe3 = xd.CreateElement("ParkingAvailability")
            xe2.AppendChild(xe3)
            xe4 = xd.CreateElement("CarParkID")
            xe4.InnerText = gPingTungCode
            xe3.AppendChild(xe4)
            xe4 = xd.CreateElement("CarParkName")
            xe3.AppendChild(xe4)
            Dim xe5 As Xml.XmlElement
            xe5 = xd.CreateElement("Zh_tw")
            xe5.InnerText = gParkName
            xe4.AppendChild(xe5)
            xe4 = xd.CreateElement("TotalSpaces")
            xe4.InnerText = CarSpaceInfo(0)
            xe3.AppendChild(xe4)
            xe4 = xd.CreateElement("AvailableSpaces")
            ' Free spaces above the cap are reported as 5. For example 12 free gives "5" and 3
            ' free gives "3".
            If gFreeCarSpace >= 5 Then
                xe4.InnerText = "5"
            Else
                xe4.InnerText = gFreeCarSpace
            End If
            xe3.AppendChild(xe4)
            xe4 = xd.CreateElement("Availabilities")
            xe3.AppendChild(xe4)
            xe5 = xd.CreateElement("Availability")
            xe4.AppendChild(xe5)
            Dim xe6 As Xml.XmlElement
            xe6 = xd.CreateElement("SpaceType")
            xe6.InnerText = "1"
            xe5.AppendChild(xe6)
            xe6 = xd.CreateElement("NumberOfSpaces")
            xe6.InnerText = CarSpaceInfo(0)
            xe5.AppendChild(xe6)
            xe6 = xd.CreateElement("AvailableSpaces")
            If gFreeCarSpace >= 5 Then
                xe6.InnerText = "5"
            Else
                xe6.InnerText = gFreeCarSpace
            End If

            xe5.AppendChild(xe6)

            xe4 = xd.CreateElement("ServiceStatus")
            xe4.InnerText = "1"
            xe3.AppendChild(xe4)
            xe4 = xd.CreateElement("FullStatus")
            xe4.InnerText = "0"
            xe3.AppendChild(xe4)
            xe4 = xd.CreateElement("ChargeStatus")
            xe4.InnerText = "1"
            xe3.AppendChild(xe4)
            xe4 = xd.CreateElement("DataCollectTime")
            xe4.InnerText = Now.ToString("yyyy-MM-ddTHH:mm:ss+08:00")
            xe3.AppendChild(xe4)
            xd.AppendChild(xe)
            xe2 = xd.CreateElement("ParkingAvailabilities")
            ' Any existing report is deleted first, and the new document replaces it.
            If IO.File.Exists(Application.StartupPath & "\Report\PingTung.XML") Then
                IO.File.Delete(Application.StartupPath & "\Report\PingTung.XML")
            End If
            xd.Save(Application.StartupPath & "\Report\PingTung.XML")
        Catch ex As Exception
            MsgBox(ex.Message.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the days left in the current month, today included. For example, day 28 of a 30-day
    ''' month gives 30 - 28 + 1 = 3.
    ''' </summary>
    Public Function GetLassMonthDay() As Integer
        Try
            Dim sTempMonth As Date = Now
            Dim sDate As Date = New Date(sTempMonth.Year, sTempMonth.Month, 1)
            ' The last day of the month is the first day of next month minus one day, which
            ' handles 28, 29, 30 and 31 day months.
            Dim eDate As Date = New Date(sTempMonth.AddMonths(1).Year, sTempMonth.AddMonths(1).Month, 1).AddDays(-1)
            Try
                GetLassMonthDay = DateDiff(DateInterval.Day, Now.Date, eDate) + 1
            Catch ex As Exception
            End Try
        Catch ex As Exception
        Finally
        End Try
    End Function


    ''' <summary>
    ''' Returns True when the plate's first two characters are one of the listed prefixes and the
    ''' third falls in that prefix's letter range. For example "REB123" passes and "REN123" fails.
    ''' Branches are tried in order, so the first matching two-letter prefix decides. The range
    ''' tests are case-sensitive, so lowercase plates fail.
    ''' </summary>
    Public Function CheckElectPlate(ByVal sPlate As String) As Boolean
        Dim TempA As String = Mid(sPlate, 1, 3)
        CheckElectPlate = False
        If Mid(TempA, 1, 2) = "RE" Then
            If System.Text.RegularExpressions.Regex.IsMatch(Mid(TempA, 3, 1), "^[A-M]") Then
                CheckElectPlate = True
            End If
        ElseIf Mid(TempA, 1, 2) = "WE" Then
            If System.Text.RegularExpressions.Regex.IsMatch(Mid(TempA, 3, 1), "^[A-E]") Then
                CheckElectPlate = True
            End If
        ElseIf Mid(TempA, 1, 2) = "EA" Then
            If System.Text.RegularExpressions.Regex.IsMatch(Mid(TempA, 3, 1), "^[B-Z]") Then
                CheckElectPlate = True
            End If
        ElseIf Mid(TempA, 1, 2) = "EB" Then
            If System.Text.RegularExpressions.Regex.IsMatch(Mid(TempA, 3, 1), "^[A-Z]") Then
                CheckElectPlate = True
            End If
        ElseIf Mid(TempA, 1, 2) = "EC" Then
            If System.Text.RegularExpressions.Regex.IsMatch(Mid(TempA, 3, 1), "^[A-Z]") Then
                CheckElectPlate = True
            End If
        ElseIf Mid(TempA, 1, 2) = "ED" Then
            If System.Text.RegularExpressions.Regex.IsMatch(Mid(TempA, 3, 1), "^[A-Z]") Then
                CheckElectPlate = True
            End If
        ElseIf Mid(TempA, 1, 2) = "EE" Then
            If System.Text.RegularExpressions.Regex.IsMatch(Mid(TempA, 3, 1), "^[A-Z]") Then
                CheckElectPlate = True
            End If
        ElseIf Mid(TempA, 1, 2) = "EF" Then
            If System.Text.RegularExpressions.Regex.IsMatch(Mid(TempA, 3, 1), "^[A-Z]") Then
                CheckElectPlate = True
            End If
        ElseIf Mid(TempA, 1, 3) = "EAL" Then
            CheckElectPlate = True
        ElseIf Mid(TempA, 1, 2) = "EA" Then
            If System.Text.RegularExpressions.Regex.IsMatch(Mid(TempA, 3, 1), "^[R-Z]") Then
                CheckElectPlate = True
            End If
        ElseIf Mid(TempA, 1, 2) = "EA" Then
            If System.Text.RegularExpressions.Regex.IsMatch(Mid(TempA, 3, 1), "^[M-Q]") Then
                CheckElectPlate = True
            End If
        ElseIf Mid(TempA, 1, 2) = "EM" Then
            If System.Text.RegularExpressions.Regex.IsMatch(Mid(TempA, 3, 1), "^[A-C]") Then
                CheckElectPlate = True
            End If
        End If
    End Function


    ''' <summary>
    ''' POSTs JsonData as UTF-8 JSON to sUrl, with a 2.5 second timeout, and returns the response
    ''' body. On any error it returns the exception message instead, so callers get text either way
    ''' and must tell a reply from an error by its content.
    ''' </summary>
    Public Function useHttpClient_Post_SpaceInfo(ByVal sUrl As String, ByVal JsonData As String) As String
        Dim MyReq As Net.HttpWebRequest = Net.WebRequest.Create(sUrl)
        Try
            MyReq.ContentType = "application/json; charset=UTF-8"
            MyReq.Method = "POST"
            MyReq.Timeout = 2500
            Dim swrite As New System.IO.StreamWriter(MyReq.GetRequestStream)
            swrite.Write(JsonData)
            swrite.Flush()
            swrite.Close()

            Dim HwebResponse As Net.HttpWebResponse = MyReq.GetResponse
            Dim srReadData As New IO.StreamReader(HwebResponse.GetResponseStream)
            Dim sTemp As String
            sTemp = srReadData.ReadToEnd()
            srReadData.Close()
            HwebResponse.Close()
            Return sTemp
        Catch ex As Exception
            Return ex.Message.ToString
        Finally
            MyReq = Nothing
        End Try
    End Function

    ' Shows a new image in the picture box and releases the image it replaces.
    Public Sub ReplaceImage(ByVal box As PictureBox, ByVal newImage As Image)
        ' The new image is assigned before the old one is disposed, so the box never holds a
        ' disposed image. Callers must not keep using the image that was replaced.
        Dim oldImage As Image = box.Image
        box.Image = newImage
        If oldImage IsNot Nothing Then oldImage.Dispose()
    End Sub

End Module
