' Fills the form's dataset tables, then copies the program's global settings into the parameter
' form's controls, one value per control. It also builds two pick lists from Windows Management
' Instrumentation: serial ports for the card reader combo box and installed printers for the
' default printer combo box. Data moves only from the globals to the controls here, and nothing is
' written back. Only the port query, the printer enumeration and the member-control loop are
' guarded. An exception anywhere else, such as an out-of-range array or combo index, stops the
' method and leaves the later controls at their designer values.
Imports System.Data.SqlClient
Imports System
Imports System.Drawing
Imports System.Math
Imports System.Drawing.Printing
Imports System.Security.Cryptography
Imports Microsoft.VisualBasic
Imports System.IO.Ports
Imports System.Management
Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices

Partial Public Class frmParam
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when the form loads, before it is first displayed, and copies whatever the globals hold
    ''' at that moment. Array globals must be long enough for the fixed indexes used below: at least
    ''' 30 entries in gAccpet and gIPDesc, and 10 in gSpecialCarSpace and gTotalAreaCarSpace.
    ''' </summary>
    Private Sub frmParam_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The three table adapters fill their tables in DataSet1 before any other work. This is
        ' outside any Try, so a failed database query ends Load here and no setting is shown.
        Me.EIDiscount_StoreTableAdapter.Fill(Me.DataSet1.EIDiscount_Store)
        Me.CarSpaceTableAdapter.Fill(Me.DataSet1.CarSpace)
        Me.ClientDataTableAdapter.Fill(Me.DataSet1.ClientData)
        ControlAll(True)
        Check_CanDiscountUp.Checked = gCanDiscountUp
        DefDepTextBox.Text = gMoneyUnit
        TextBox1.Text = gTimeUnit
        TextBox2.Text = gMinUseTime
        TextBox3.Text = gCrossDayAddMoney         '跨夜加收
        TextBox4.Text = gFreeMinute       '免費時段
        CheckBox1.Checked = gEnSpecialFirstHour   '第一小時費率
        CheckBox2.Checked = gEnFreeBuffer     '是否計算緩衝時間
        TextBox14.Text = gFreeBufferHour   '緩衝時間    
        TextBox15.Text = gFreeBufferMin  '緩衝時間(分)
        TextBox5.Text = gParkName     '停車場名稱
        TextBox6.Text = gSMS_ID        'SMS帳號
        TextBox7.Text = gSMS_PW      'SMS密碼
        ' The saved port name is assigned before the list of detected ports is filled further
        ' down. Adding items afterwards does not change this text, so a saved port that is no
        ' longer detected can still show where the combo box style allows free text.
        ComboBox1.Text = gReaderComNum     '讀卡機com port
        CheckBox3.Checked = gEnNoOpenDoorComm   '停止開門後傳送指令
        CheckBox4.Checked = gEnMemberControl   '是否開啟會員出入控制
        CheckBox5.Checked = gEnNormalLogInPrinter   '是否將一般會員登入寫入出入口
        TextBox8.Text = gAutoIDLen     '自動產生ID的長度
        TextBox9.Text = gClearIDDay     '閒置會員幾天自動刪除
        TextBox10.Text = gCarInMin    '是否限制同一卡片在20分鐘內才能停車
        TextBox12.Text = gAutoScanClient  '客戶端自動更新秒數
        TextBox134.Text = gAutoScanClient2   '自動額外掃描秒數2
        TextBox13.Text = gClearPhotoDay     '保留幾天內的照片
        ' Only one of the two boxes is set. A value of 0 checks CheckBox6, and any other value,
        ' such as 1 or 2, checks CheckBox7. The other box is not cleared here and keeps its
        ' designer state.
        If gParkDay = 0 Then CheckBox6.Checked = True Else CheckBox7.Checked = True      '是計費式停車場還是計時式停車場
        TextBox16.Text = gParkDayHourUnit     ' 計時式停車場時間單位
        ' The late-bound WMI calls can fail on machines where the service is unavailable. Any
        ' failure is swallowed, and the combo box keeps only the saved text.
        Try
            ' GetObject with the "winmgmts:" moniker returns the WMI service as a late-bound COM
            ' object, so InstancesOf and Name below are resolved at run time rather than checked
            ' at compile time.
            Dim SerialPorts As Object = GetObject("winmgmts:")
            For Each SerialPort As Object In SerialPorts.InstancesOf("Win32_SerialPortConfiguration")
                ' Each Win32_SerialPortConfiguration instance adds its Name. The list is appended
                ' to, not cleared, and no duplicate check is made.
                ComboBox1.Items.Add(SerialPort.Name)
            Next SerialPort
        Catch ex As Exception

        End Try
        CheckBox12.Checked = gEnCapPhoto     '是否有抓拍照片功能
        CheckBox8.Checked = gShowTime    '客戶端是否顯示時間
        CheckBox9.Checked = gShowParkName    '客戶端是否顯示停車場名稱
        CheckBox10.Checked = gEnMask   '是否啟動車牌遮罩
        CheckBox11.Checked = gShowUserInfo   '客戶端是否顯示會員資料
        ' FromArgb with a single integer reads it as packed alpha, red, green and blue bytes, so
        ' the stored value must carry its alpha byte. For example, &HFFFF0000 gives opaque red,
        ' while &H00FF0000 gives a fully transparent label background.
        Label18.BackColor = Color.FromArgb(gMaskColor)      '遮罩顏色
        CheckBox13.Checked = gMobile   '是否啟動行動讀卡機
        TextBox11.Text = gAutoChar      '自動產生ID的數字範圍
        TextBox17.Text = gLateness   '行動讀卡機遲到時間
        TextBox18.Text = gAutoTime    '多久執行一次自動檢查
        TextBox19.Text = gWarningMobile(0)     '警衛手機1
        TextBox20.Text = gWarningMobile(1)     '警衛手機 2
        TextBox21.Text = gWarningMobile(2)     '警衛手機 3
        TextBox22.Text = gSendWarningTiming  '多久傳送一次
        CheckBox14.Checked = gCheckLogIn     '是否檢查老闆登入
        TextBox23.Text = gUserID      '老闆ID
        TextBox24.Text = gUserPW      '老闆密碼
        CheckBox15.Checked = gAllowPayCoin    '是否有投幣機
        TextBox25.Text = gCamSavePath    '照片路徑儲存
        ComboBox2.Text = gDefaultPrinter    '預設印表機
        TextBox26.Text = gPinCode      'pinCode
        ComboBox3.Text = gSector.ToString     'gSector
        CheckBox16.Checked = gNeed10Dollar  '是否忘記掃描臨停單
        CheckBox17.Checked = gEnIPCam  '是否有IPCam
        TextBox59.Text = gPhotoDay    '保留多少天照片
        Dim objWMIService As ManagementObjectSearcher
        Dim objItems As ManagementObjectCollection
        Dim objItem As ManagementObject
        ' The printer list uses the managed System.Management classes instead of late binding. Get
        ' runs the WQL query and sits outside the Try, so an exception it raises is not caught in
        ' this method.
        Dim query As ObjectQuery = New ObjectQuery("SELECT * FROM Win32_Printer")
        objWMIService = New ManagementObjectSearcher(query)
        objItems = objWMIService.Get
        Try
            For Each objItem In objItems
                ' The indexer returns the printer's Name property. If one printer raises an
                ' exception, for instance a null name failing ToString, the loop ends and printers
                ' after it are not listed; those already added stay.
                ComboBox2.Items.Add(objItem("Name").ToString())
            Next
        Catch ex As Exception

        Finally
            ' Finally disposes the collection and the searcher whether or not the enumeration
            ' failed, so the WMI objects are released before the rest of Load runs.
            objItems.Dispose()
            objWMIService.Dispose()
        End Try

        ' Invoice start numbers and counts come in ten slots. Slot 1 uses TextBox27 and TextBox28.
        ' Slots 2 to 10 use TextBox89 to TextBox97 for numbers and TextBox98 to TextBox106 for
        ' counts, so gInvoiceNum5 goes to TextBox92 and gInvoiceCount5 to TextBox101.
        TextBox27.Text = gInvoiceNum       'FirstWei
        TextBox28.Text = gInvoiceCount     'FirstCount
        TextBox89.Text = gInvoiceNum2
        TextBox90.Text = gInvoiceNum3
        TextBox91.Text = gInvoiceNum4
        TextBox92.Text = gInvoiceNum5
        TextBox93.Text = gInvoiceNum6
        TextBox94.Text = gInvoiceNum7
        TextBox95.Text = gInvoiceNum8
        TextBox96.Text = gInvoiceNum9
        TextBox97.Text = gInvoiceNum10
        TextBox98.Text = gInvoiceCount2
        TextBox99.Text = gInvoiceCount3
        TextBox100.Text = gInvoiceCount4
        TextBox101.Text = gInvoiceCount5
        TextBox102.Text = gInvoiceCount6
        TextBox103.Text = gInvoiceCount7
        TextBox104.Text = gInvoiceCount8
        TextBox105.Text = gInvoiceCount9
        TextBox106.Text = gInvoiceCount10

        ' The 30 entries of gAccpet map in order onto TextBox29 to TextBox58, so entry i lands in
        ' TextBox(29 + i); for example, gAccpet(10) fills TextBox39. TextBox59 is not part of this
        ' run and holds gPhotoDay.
        TextBox29.Text = gAccpet(0)  '出退準備金
        TextBox30.Text = gAccpet(1)  '出退準備金
        TextBox31.Text = gAccpet(2)  '出退準備金
        TextBox32.Text = gAccpet(3)  '出退準備金
        TextBox33.Text = gAccpet(4)  '出退準備金
        TextBox34.Text = gAccpet(5)  '出退準備金
        TextBox35.Text = gAccpet(6)  '出退準備金
        TextBox36.Text = gAccpet(7)  '出退準備金
        TextBox37.Text = gAccpet(8)  '出退準備金
        TextBox38.Text = gAccpet(9)  '出退準備金
        TextBox39.Text = gAccpet(10)  '出退準備金
        TextBox40.Text = gAccpet(11)  '出退準備金
        TextBox41.Text = gAccpet(12)  '出退準備金
        TextBox42.Text = gAccpet(13)  '出退準備金
        TextBox43.Text = gAccpet(14)  '出退準備金
        TextBox44.Text = gAccpet(15)  '出退準備金
        TextBox45.Text = gAccpet(16)  '出退準備金
        TextBox46.Text = gAccpet(17)  '出退準備金
        TextBox47.Text = gAccpet(18)  '出退準備金
        TextBox48.Text = gAccpet(19)  '出退準備金
        TextBox49.Text = gAccpet(20)  '出退準備金
        TextBox50.Text = gAccpet(21)  '出退準備金
        TextBox51.Text = gAccpet(22)  '出退準備金
        TextBox52.Text = gAccpet(23)  '出退準備金
        TextBox53.Text = gAccpet(24)  '出退準備金
        TextBox54.Text = gAccpet(25)  '出退準備金
        TextBox55.Text = gAccpet(26)  '出退準備金
        TextBox56.Text = gAccpet(27)  '出退準備金
        TextBox57.Text = gAccpet(28)  '出退準備金
        TextBox58.Text = gAccpet(29)  '出退準備金
        TextBox60.Text = gSpecialIP    '特殊IP
        ' Both radio buttons are set explicitly in each branch, so the pair reflects gAnsyPhoto
        ' whatever their designer defaults or grouping. True selects RadioButton1, and False
        ' selects RadioButton2.
        If gAnsyPhoto = True Then
            RadioButton1.Checked = True
            RadioButton2.Checked = False
        Else
            RadioButton2.Checked = True
            RadioButton1.Checked = False
        End If

        CheckBox18.Checked = gEnIPass
        CheckBox19.Checked = gEnEasyCard
        CheckBox20.Checked = gEnCreditCard
        CheckBox21.Checked = gEnNFC
        CheckBox22.Checked = gEneTag

        CheckBox23.Checked = gEnMonitorFTPClient
        ' Cameras 0 to 3 each have an enable box plus four text boxes for address, ID, password
        ' and frame rate. For cameras 1 to 3 the box numbers run downward, so camera 1 uses
        ' TextBox72 for the address and TextBox69 for the frame rate. Cameras 4 and 5 below only
        ' get an enable box and an address, so the ID, password and frame-rate arrays are read
        ' only at indexes 0 to 3.
        CheckBox24.Checked = gEnPhotoIPCam(0)
        TextBox61.Text = gIPCamURL(0)
        TextBox62.Text = gIPCamID(0)
        TextBox63.Text = gIPCamPW(0)
        TextBox64.Text = gIPCamFrameRate(0)

        CheckBox30.Checked = gEnPhotoIPCam(1)
        TextBox72.Text = gIPCamURL(1)
        TextBox71.Text = gIPCamID(1)
        TextBox70.Text = gIPCamPW(1)
        TextBox69.Text = gIPCamFrameRate(1)

        CheckBox32.Checked = gEnPhotoIPCam(2)
        TextBox76.Text = gIPCamURL(2)
        TextBox75.Text = gIPCamID(2)
        TextBox74.Text = gIPCamPW(2)
        TextBox73.Text = gIPCamFrameRate(2)

        CheckBox34.Checked = gEnPhotoIPCam(3)
        TextBox80.Text = gIPCamURL(3)
        TextBox79.Text = gIPCamID(3)
        TextBox78.Text = gIPCamPW(3)
        TextBox77.Text = gIPCamFrameRate(3)

        CheckBox43.Checked = gEnPhotoIPCam(4)
        TextBox148.Text = gIPCamURL(4)
        CheckBox44.Checked = gEnPhotoIPCam(5)
        TextBox149.Text = gIPCamURL(5)

        CheckBox25.Checked = gCreatNumGetPhoto      '是否會手動抓拍照片
        CheckBox26.Checked = gEnDoublePhotoPix      '是否會手動抓拍兩張照片

        CheckBox27.Checked = gEnANPR     '記錄辨識參數
        TextBox65.Text = gPixMin      '像素最小
        TextBox66.Text = gPixMax      '像素最大
        TextBox67.Text = gDeviationAngle
        TextBox68.Text = gRotateAngle
        ' SelectedIndex accepts only -1 up to the item count minus one. A stored level outside
        ' that range throws ArgumentOutOfRangeException, which is not caught and ends Load before
        ' the later settings are shown. The same holds for ComboBox5.
        ComboBox4.SelectedIndex = gContrastLevel    '高反差增強程度 0弱 1中 2強
        ComboBox5.SelectedIndex = gPreciseMode   '精準模式 0 '最佳化 1'最精確

        ' Width and height are joined with an asterisk to form the combo box text, so 1280 and 720
        ' show as "1280*720".
        ComboBox6.Text = gANPR_Monitor_Size(0) & "*" & gANPR_Monitor_Size(1)          '顯示辨識區
        TextBox81.Text = gANPR_Photo_Size(0)   '圖片顯示 寬
        TextBox82.Text = gANPR_Photo_Size(1)   '圖片顯示 高
        CheckBox35.Checked = gEnNormalCardUseMemberCheck      '一般密碼卡是否有執行檢查
        TextBox83.Text = gMaxNormalCardUseMemberCheckMin      '一般密碼小於此分鐘的時候會檢查
        ' Special car-space settings 0 to 4 go to TextBox84 to TextBox88, and settings 5 to 9 go
        ' to TextBox172 to TextBox176.
        TextBox84.Text = gSpecialCarSpace(0)  '車位設定
        TextBox85.Text = gSpecialCarSpace(1)  '車位設定
        TextBox86.Text = gSpecialCarSpace(2)  '車位設定
        TextBox87.Text = gSpecialCarSpace(3)  '車位設定
        TextBox88.Text = gSpecialCarSpace(4)  '車位設定

        TextBox172.Text = gSpecialCarSpace(5)  '車位設定
        TextBox173.Text = gSpecialCarSpace(6)  '車位設定
        TextBox174.Text = gSpecialCarSpace(7)  '車位設定
        TextBox175.Text = gSpecialCarSpace(8)  '車位設定
        TextBox176.Text = gSpecialCarSpace(9)  '車位設定

        ' Only entries 0, 1 and 3 of gIsCarInCam are shown, in CheckBox28, CheckBox29 and
        ' CheckBox31 respectively.
        CheckBox28.Checked = gIsCarInCam(0) 'FALSE為CAM_PLATE_IN
        CheckBox29.Checked = gIsCarInCam(1) 'FALSE為CAM_PLATE_IN
        CheckBox31.Checked = gIsCarInCam(3) 'FALSE為CAM_PLATE_IN

        CheckBox36.Checked = gEnTagMember      '允許套號會員進出
        CheckBox37.Checked = gEn24HoursPay       '允許24小時繳費
        TextBox107.Text = gMoney24Hours    '24小時金額
        TextBox139.Text = gMoney24Hours_Holday    '24小時金額 假日
        TextBox163.Text = gMoney24Hours_2        '24小時金額2
        TextBox164.Text = gMoney24Hours_Holday_2    '24小時金額2 假日

        TextBox108.Text = gInvoiceWarningCount   '發票號碼警戒值

        TextBox109.Text = gParkID    '停車場ID
        TextBox110.Text = sMainCompanyName
        TextBox111.Text = sSubCompanyName
        TextBox112.Text = sCompanyPhone
        TextBox113.Text = sNPOBAN_SN
        TextBox114.Text = sNPOBAN_Name
        TextBox115.Text = sCompanyTax    '統一編號
        TextBox166.Text = sCompanyAddress
        TextBox116.Text = gEI_Min_Count      '滿
        TextBox117.Text = gParentIP  'Server IP
        ' Area totals follow the same split as the special car spaces: entries 0 to 4 go to
        ' TextBox118 to TextBox122, and entries 5 to 9 go to TextBox167 to TextBox171.
        TextBox118.Text = gTotalAreaCarSpace(0)
        TextBox119.Text = gTotalAreaCarSpace(1)
        TextBox120.Text = gTotalAreaCarSpace(2)
        TextBox121.Text = gTotalAreaCarSpace(3)
        TextBox122.Text = gTotalAreaCarSpace(4)
        TextBox167.Text = gTotalAreaCarSpace(5)
        TextBox168.Text = gTotalAreaCarSpace(6)
        TextBox169.Text = gTotalAreaCarSpace(7)
        TextBox170.Text = gTotalAreaCarSpace(8)
        TextBox171.Text = gTotalAreaCarSpace(9)

        CheckBox39.Checked = gEnOldInvoice
        CheckBox38.Checked = gEnMemberTestFailWarning

        CheckBox40.Checked = gEnEInvoice
        CheckBox41.Checked = gEnWhatsAPP_Function

        TextBox123.Text = gWhatsAPP_Service_IP
        TextBox124.Text = gSkypeCom
        TextBox125.Text = gSkypeServiceID
        TextBox126.Text = gEPayFTP_IP
        TextBox127.Text = gEPayFTP_ID
        TextBox128.Text = gEPayFTP_PW
        TextBox129.Text = gEPayFTP_IP2

        TextBox130.Text = gCarSpaceSensor
        TextBox131.Text = gMinCarSpace
        TextBox132.Text = gCarInMinRange
        TextBox133.Text = gCarInRangeCount
        TextBox135.Text = gRangeHours

        Check_EnCloneUData.Checked = gEnCloneUData
        Check_En_EDiscount.Checked = gEn_EInvoice_DisCount

        Text_EDisCount_Time.Text = gEDisCount_Time_Unit
        Text_EDisCount_Money.Text = gEDisCount_Money_Unit
        Text_EDisCount_Max.Text = gEDisCount_Max_Unit

        Text_UserFastOut.Text = gUserFastOut
        Text_MemberFastOut.Text = gMemberFastOut

        Check_En_EDiscount_Mutile.Checked = gEn_EInvoice_DisCount_Mutile
        Check_EnCheckMID.Checked = gEnCheckMID

        Check_EnMCWarning.Checked = gEnMCWarning

        Text_PlateCanOut_Temp_Minute.Text = gPlateCanOut_Temp_Minute
        Check_PlateMemberNeedAllPass.Checked = gPlateMemberNeedAllPass
        Check_EnKeepPlateData.Checked = gEnKeepPlateData
        Text_EnKeepPlateData_Hour.Text = gEnKeepPlateData_Hour

        Text_LedStrCom.Text = gLedStrCom
        Check_En_Show_OBO_Car_Space.Checked = gEn_Show_OBO_Car_Space

        Check_EnAnsyBehindPlate.Checked = gEnAnsyBehindPlate

        Text_ControlFastOutMinute.Text = gControlFastOutMinute

        ' gUseSST entries 0 to 5 map onto CheckBox49 to CheckBox54 in order.
        CheckBox49.Checked = gUseSST(0)
        CheckBox50.Checked = gUseSST(1)
        CheckBox51.Checked = gUseSST(2)
        CheckBox52.Checked = gUseSST(3)
        CheckBox53.Checked = gUseSST(4)
        CheckBox54.Checked = gUseSST(5)

        Check_AutoCloseMe.Checked = gAutoCloseMe

        Text_AutoFinalCheck.Text = gAutoFinalCheck
        Check_PlateMemberNeedAllPass_Out.Checked = gPlateMemberNeedAllPass_Out

        Combo_PlateInCount.Text = gPlateInCount
        Check_EnDisMemberReCheck.Checked = gEnDisMemberReCheck

        ' Port 0 is no port: the box stays empty, which the lock-unit buttons take for none.
        Text_CMC_Com.Text = If(gCMC_Com = 0, "", gCMC_Com.ToString)

        ' Index 0 to 5 selects RadioButton3 to RadioButton8, so the button number is the index
        ' plus 3. Any other value, such as -1 or 9, falls back to RadioButton3, the same as 0.
        Select Case gWhatsAPP_Index
            Case 0
                RadioButton3.Checked = True
            Case 1
                RadioButton4.Checked = True
            Case 2
                RadioButton5.Checked = True
            Case 3
                RadioButton6.Checked = True
            Case 4
                RadioButton7.Checked = True
            Case 5
                RadioButton8.Checked = True
            Case Else
                RadioButton3.Checked = True
        End Select

        ' Codes 0, 1 and 2 select RadioButton9, RadioButton10 and RadioButton11, and each branch
        ' clears the other two. There is no Case Else, so any other code leaves all three buttons
        ' as the designer set them.
        Select Case gtxtEncodingCode
            Case 0
                RadioButton9.Checked = True
                RadioButton10.Checked = False
                RadioButton11.Checked = False
            Case 1
                RadioButton9.Checked = False
                RadioButton10.Checked = True
                RadioButton11.Checked = False
            Case 2
                RadioButton9.Checked = False
                RadioButton10.Checked = False
                RadioButton11.Checked = True
        End Select

        CheckBox42.Checked = gEnTwoStage

        ' A DateTimePicker throws ArgumentOutOfRangeException for a value outside its MinDate to
        ' MaxDate range, and nothing here catches it. Both stage times must therefore fall within
        ' that range for the rest of Load to run.
        DateTimePicker1.Value = gStageTime1
        DateTimePicker2.Value = gStageTime2
        TextBox136.Text = gStageMoney1
        TextBox137.Text = gStageMoney2

        TextBox138.Text = gOBO_Wait_Time

        TextBox140.Text = gCoinSeviceNumWarning
        TextBox141.Text = gPaperSeviceNumWarning

        ' gLane entries 0 to 5 fill TextBox142 to TextBox147 in order.
        TextBox142.Text = gLane(0)
        TextBox143.Text = gLane(1)
        TextBox144.Text = gLane(2)
        TextBox145.Text = gLane(3)
        TextBox146.Text = gLane(4)
        TextBox147.Text = gLane(5)

        TextBox150.Text = gStageMoney_Holiday1
        TextBox151.Text = gStageMoney_Holiday2

        CheckBox45.Checked = gEnEmguCV_IPCam
        TextBox152.Text = gLed_LighBoxCom.ToString
        TextBox153.Text = gLed_DayBright
        TextBox154.Text = gLed_NightBright

        CheckBox46.Checked = gEnPlateBlurry
        MemberUseTextBox.Text = CarSpaceInfo(2)
        Text_MC_ServerIP.Text = gMC_ServerIP
        Text_MC_Count.Text = gMC_Count
        CheckBox47.Checked = gEnRemotePayCoin

        ' Each of the four second-invoice slots pairs a number box with the count box numbered one
        ' below it. Slot 1 uses TextBox156 and TextBox155, and slot 4 uses TextBox162 and
        ' TextBox161.
        TextBox156.Text = gSecond_InvoiceNum1
        TextBox155.Text = gSecond_InvoiceCount1
        TextBox158.Text = gSecond_InvoiceNum2
        TextBox157.Text = gSecond_InvoiceCount2

        TextBox160.Text = gSecond_InvoiceNum3
        TextBox159.Text = gSecond_InvoiceCount3
        TextBox162.Text = gSecond_InvoiceNum4
        TextBox161.Text = gSecond_InvoiceCount4

        CheckBox48.Checked = gEnHik_IpCam
        Text_HIK_ID.Text = gHik_ID
        Text_HIK_PW.Text = gHik_PW

        CheckBox_EnPlateMemberMode.Checked = gEnPlateMemberMode
        Text_GateCom.Text = gGateComPort

        Check_NoCarIn.Checked = gCheckNoCarIn
        Check_EnNonMemberPayLog.Checked = gEnNonMemberPayLog

        ' The 30 IP descriptions map from zero-based gIPDesc(i) to one-based TextBox_Desc_(i + 1).
        ' So gIPDesc(0) fills TextBox_Desc_1, and gIPDesc(29) fills TextBox_Desc_30.
        TextBox_Desc_1.Text = gIPDesc(0)
        TextBox_Desc_2.Text = gIPDesc(1)
        TextBox_Desc_3.Text = gIPDesc(2)
        TextBox_Desc_4.Text = gIPDesc(3)
        TextBox_Desc_5.Text = gIPDesc(4)
        TextBox_Desc_6.Text = gIPDesc(5)
        TextBox_Desc_7.Text = gIPDesc(6)
        TextBox_Desc_8.Text = gIPDesc(7)
        TextBox_Desc_9.Text = gIPDesc(8)
        TextBox_Desc_10.Text = gIPDesc(9)
        TextBox_Desc_11.Text = gIPDesc(10)
        TextBox_Desc_12.Text = gIPDesc(11)
        TextBox_Desc_13.Text = gIPDesc(12)
        TextBox_Desc_14.Text = gIPDesc(13)
        TextBox_Desc_15.Text = gIPDesc(14)
        TextBox_Desc_16.Text = gIPDesc(15)
        TextBox_Desc_17.Text = gIPDesc(16)
        TextBox_Desc_18.Text = gIPDesc(17)
        TextBox_Desc_19.Text = gIPDesc(18)
        TextBox_Desc_20.Text = gIPDesc(19)
        TextBox_Desc_21.Text = gIPDesc(20)
        TextBox_Desc_22.Text = gIPDesc(21)
        TextBox_Desc_23.Text = gIPDesc(22)
        TextBox_Desc_24.Text = gIPDesc(23)
        TextBox_Desc_25.Text = gIPDesc(24)
        TextBox_Desc_26.Text = gIPDesc(25)
        TextBox_Desc_27.Text = gIPDesc(26)
        TextBox_Desc_28.Text = gIPDesc(27)
        TextBox_Desc_29.Text = gIPDesc(28)
        TextBox_Desc_30.Text = gIPDesc(29)

        Check_EnPrintWaWa.Checked = gEnPrintWaWa

        Text_Dis_QRCode_Extra.Text = gDis_QRCode_Extra
        Text_VIP_DisCount_Value.Text = gVIP_DisCount_Value
        Text_Discount_Max_Value.Text = gDiscount_Max_Value
        Text_QRCode_ServerIP.Text = gQRCode_ServerIP
        Check_EnPlateInOnlyMember.Checked = gEnPlateInOnlyMember
        Text_PlateCanOut_Temp_Minute.Text = gPlateCanOut_Temp_Minute
        Check_EnSpaceInfo.Checked = gEnSpaceInfo
        Check_EnLimitMemberPlate.Checked = gEnLimitMemberPlate
        Check_EnCarOutNoEntry.Checked = gEnCarOutNoEntry
        Text_NoEntryTime.Text = gNoEntryTime
        Check_IsLocalEInvoice.Checked = gIsLocalEInvoice
        Check_EnBrarerix_RTSS.Checked = gEnBrarerix_RTSS

        Check_EnPayCountOneDayMax.Checked = gEnPayCountOneDayMax
        Text_PayCountOneDayMaxMoney_General.Text = gPayCountOneDayMaxMoney_General
        Text_PayCountOneDayMaxMoney_Holiday.Text = gPayCountOneDayMaxMoney_Holiday
        Check_EnLockQRCodeOnce.Checked = gEnLockQRCodeOnce
        Check_MemberIngroCarSpace.Checked = gMemberIngroCarSpace
        Check_EnShowNormalCarSpace.Checked = gEnShowNormalCarSpace
        Check_EnMemLongStay.Checked = gEnMemLongStay
        Text_MemLongStayHour.Text = gMemLongStayHour
        Text_PingTungCode.Text = gPingTungCode

        ' The five ignore entries map one to one onto Text_IgnoreSN1 to Text_IgnoreSN5.
        Text_IgnoreSN1.Text = gIgnoreSN1
        Text_IgnoreSN2.Text = gIgnoreSN2
        Text_IgnoreSN3.Text = gIgnoreSN3
        Text_IgnoreSN4.Text = gIgnoreSN4
        Text_IgnoreSN5.Text = gIgnoreSN5
        Text_Telegram_gid.Text = gTelegram_gid

        Check_EnEVC_CarSpace_Charge.Checked = gEnEVC_CarSpace_Charge
        Text_EVC_MoneyUnit.Text = gEVC_MoneyUnit
        Text_EVC_TimeUnit.Text = gEVC_TimeUnit
        Text_EVC_MinUseTime.Text = gEVC_MinUseTime
        Text_EVC_Hour_Money.Text = gEVC_Hour_Money
        Text_CMC_Out_MinTime.Text = gCMC_Out_MinTime
        ' The member-control loop is wrapped so a bad entry cannot stop the form. If gMC_Array is
        ' Nothing, reading Length throws. If an entry cannot be converted by CInt, such as an
        ' empty string, the exception ends the loop and later entries are not shown, while boxes
        ' already checked stay checked.
        Try
            For k As Integer = 0 To gMC_Array.Length - 1
                ' Each entry is converted with CInt, which rounds halves to the nearest even
                ' integer, so "2.5" becomes 2 and "3.5" becomes 4. Only results from 1 to 64 check
                ' a box; other values, such as 0 or 70, are skipped.
                If CInt(gMC_Array(k)) > 0 And CInt(gMC_Array(k)) <= 64 Then
                    ' Value n checks Check_MC_ followed by n written as two digits, so 3 checks
                    ' Check_MC_03. Boxes are only set to True here, never cleared, so boxes for
                    ' numbers absent from the array keep their designer state. For example, an
                    ' array holding "3", "12" and "70" checks Check_MC_03 and Check_MC_12 and
                    ' ignores 70.
                    Select Case CInt(gMC_Array(k))
                        Case 1
                            Check_MC_01.Checked = True
                        Case 2
                            Check_MC_02.Checked = True
                        Case 3
                            Check_MC_03.Checked = True
                        Case 4
                            Check_MC_04.Checked = True
                        Case 5
                            Check_MC_05.Checked = True
                        Case 6
                            Check_MC_06.Checked = True
                        Case 7
                            Check_MC_07.Checked = True
                        Case 8
                            Check_MC_08.Checked = True
                        Case 9
                            Check_MC_09.Checked = True

                        Case 10
                            Check_MC_10.Checked = True
                        Case 11
                            Check_MC_11.Checked = True
                        Case 12
                            Check_MC_12.Checked = True
                        Case 13
                            Check_MC_13.Checked = True
                        Case 14
                            Check_MC_14.Checked = True
                        Case 15
                            Check_MC_15.Checked = True
                        Case 16
                            Check_MC_16.Checked = True
                        Case 17
                            Check_MC_17.Checked = True
                        Case 18
                            Check_MC_18.Checked = True
                        Case 19
                            Check_MC_19.Checked = True

                        Case 20
                            Check_MC_20.Checked = True
                        Case 21
                            Check_MC_21.Checked = True
                        Case 22
                            Check_MC_22.Checked = True
                        Case 23
                            Check_MC_23.Checked = True
                        Case 24
                            Check_MC_24.Checked = True
                        Case 25
                            Check_MC_25.Checked = True
                        Case 26
                            Check_MC_26.Checked = True
                        Case 27
                            Check_MC_27.Checked = True
                        Case 28
                            Check_MC_28.Checked = True
                        Case 29
                            Check_MC_29.Checked = True
                        Case 30
                            Check_MC_30.Checked = True
                        Case 31
                            Check_MC_31.Checked = True
                        Case 32
                            Check_MC_32.Checked = True
                        Case 33
                            Check_MC_33.Checked = True
                        Case 34
                            Check_MC_34.Checked = True
                        Case 35
                            Check_MC_35.Checked = True
                        Case 36
                            Check_MC_36.Checked = True
                        Case 37
                            Check_MC_37.Checked = True
                        Case 38
                            Check_MC_38.Checked = True
                        Case 39
                            Check_MC_39.Checked = True
                        Case 40
                            Check_MC_40.Checked = True
                        Case 41
                            Check_MC_41.Checked = True
                        Case 42
                            Check_MC_42.Checked = True
                        Case 43
                            Check_MC_43.Checked = True
                        Case 44
                            Check_MC_44.Checked = True
                        Case 45
                            Check_MC_45.Checked = True
                        Case 46
                            Check_MC_46.Checked = True
                        Case 47
                            Check_MC_47.Checked = True
                        Case 48
                            Check_MC_48.Checked = True
                        Case 49
                            Check_MC_49.Checked = True

                        Case 50
                            Check_MC_50.Checked = True
                        Case 51
                            Check_MC_51.Checked = True
                        Case 52
                            Check_MC_52.Checked = True
                        Case 53
                            Check_MC_53.Checked = True
                        Case 54
                            Check_MC_54.Checked = True
                        Case 55
                            Check_MC_55.Checked = True
                        Case 56
                            Check_MC_56.Checked = True
                        Case 57
                            Check_MC_57.Checked = True
                        Case 58
                            Check_MC_58.Checked = True
                        Case 59
                            Check_MC_59.Checked = True

                        Case 60
                            Check_MC_60.Checked = True
                        Case 61
                            Check_MC_61.Checked = True
                        Case 62
                            Check_MC_62.Checked = True
                        Case 63
                            Check_MC_63.Checked = True
                        Case 64
                            Check_MC_64.Checked = True

                    End Select
                End If
            Next
        Catch ex As Exception

        End Try

    End Sub

End Class
