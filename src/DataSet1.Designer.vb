Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Private tableAllowKeySN As AllowKeySNDataTable
    
    Private tableCarSpace As CarSpaceDataTable
    
    Private tableClientData As ClientDataDataTable
    
    Private tableCoinLog As CoinLogDataTable
    
    Private tableCoinLog2 As CoinLog2DataTable
    
    Private tableCoinLog3 As CoinLog3DataTable
    
    Private tableCoinLog31 As CoinLog31DataTable
    
    Private tableDayMoney As DayMoneyDataTable
    
    Private tableDisCountLog As DisCountLogDataTable
    
    Private tableEIDiscount_Store As EIDiscount_StoreDataTable
    
    Private tableEInvoice_ErrLog As EInvoice_ErrLogDataTable
    
    Private tableEInvoiceInfo As EInvoiceInfoDataTable
    
    Private tableEInvoiceInfo1 As EInvoiceInfo1DataTable
    
    Private tableEInvoiceLog As EInvoiceLogDataTable
    
    Private tableEInvoiceLog_ByMonth As EInvoiceLog_ByMonthDataTable
    
    Private tableMemberPayLog As MemberPayLogDataTable
    
    Private tableParkInfo As ParkInfoDataTable
    
    Private tablePlateControlList As PlateControlListDataTable
    
    Private tableRemoteLog As RemoteLogDataTable
    
    Private tableSpecialDay As SpecialDayDataTable
    
    Private tableUserData As UserDataDataTable
    
    Private tableUserInfo As UserInfoDataTable
    
    Private tableUserInfo1 As UserInfo1DataTable
    
    Private tableFinalData As FinalDataDataTable
    
    Private tableFinalDataSc As FinalDataScDataTable
    
    Private tableFinalCheck As FinalCheckDataTable
    
    Private tableMemberLog As MemberLogDataTable
    
    Private tableMemberLogSc As MemberLogScDataTable
    
    Private tableFinalData_ByDay As FinalData_ByDayDataTable
    
    Private tableFinalData_ByDay_ByMode As FinalData_ByDay_ByModeDataTable
    
    Private tableFinalData_ByMode As FinalData_ByModeDataTable
    
    Private tableFinalData_ByMonth As FinalData_ByMonthDataTable
    
    Private tableFinalData_InTime_Cs As FinalData_InTime_CsDataTable
    
    Private tableFinalData_UseTime_Cs As FinalData_UseTime_CsDataTable
    
    Private tableUnLegal As UnLegalDataTable
    
    Private tableInvoiceData As InvoiceDataDataTable
    
    Private tableInvoiceData1 As InvoiceData1DataTable
    
    Private tableInvoice_ByMonth As Invoice_ByMonthDataTable
    
    Private tablePaperMoneyLog As PaperMoneyLogDataTable
    
    Private tablePaperMoneyLog3 As PaperMoneyLog3DataTable
    
    Private tableTokenMoneyLog As TokenMoneyLogDataTable
    
    Private tableInsertCoinLog As InsertCoinLogDataTable
    
    Private tableInsertCoinLog31 As InsertCoinLog31DataTable
    
    Private tableSupplyCoinLog As SupplyCoinLogDataTable
    
    Private tableDisCountLog_Net As DisCountLog_NetDataTable
    
    Private tableCalBilling As CalBillingDataTable
    
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    Public ReadOnly Property AllowKeySN() As AllowKeySNDataTable
        Get
            Return Me.tableAllowKeySN
        End Get
    End Property
    
    Public ReadOnly Property CarSpace() As CarSpaceDataTable
        Get
            Return Me.tableCarSpace
        End Get
    End Property
    
    Public ReadOnly Property ClientData() As ClientDataDataTable
        Get
            Return Me.tableClientData
        End Get
    End Property
    
    Public ReadOnly Property CoinLog() As CoinLogDataTable
        Get
            Return Me.tableCoinLog
        End Get
    End Property
    
    Public ReadOnly Property CoinLog2() As CoinLog2DataTable
        Get
            Return Me.tableCoinLog2
        End Get
    End Property
    
    Public ReadOnly Property CoinLog3() As CoinLog3DataTable
        Get
            Return Me.tableCoinLog3
        End Get
    End Property
    
    Public ReadOnly Property CoinLog31() As CoinLog31DataTable
        Get
            Return Me.tableCoinLog31
        End Get
    End Property
    
    Public ReadOnly Property DayMoney() As DayMoneyDataTable
        Get
            Return Me.tableDayMoney
        End Get
    End Property
    
    Public ReadOnly Property DisCountLog() As DisCountLogDataTable
        Get
            Return Me.tableDisCountLog
        End Get
    End Property
    
    Public ReadOnly Property EIDiscount_Store() As EIDiscount_StoreDataTable
        Get
            Return Me.tableEIDiscount_Store
        End Get
    End Property
    
    Public ReadOnly Property EInvoice_ErrLog() As EInvoice_ErrLogDataTable
        Get
            Return Me.tableEInvoice_ErrLog
        End Get
    End Property
    
    Public ReadOnly Property EInvoiceInfo() As EInvoiceInfoDataTable
        Get
            Return Me.tableEInvoiceInfo
        End Get
    End Property
    
    Public ReadOnly Property EInvoiceInfo1() As EInvoiceInfo1DataTable
        Get
            Return Me.tableEInvoiceInfo1
        End Get
    End Property
    
    Public ReadOnly Property EInvoiceLog() As EInvoiceLogDataTable
        Get
            Return Me.tableEInvoiceLog
        End Get
    End Property
    
    Public ReadOnly Property EInvoiceLog_ByMonth() As EInvoiceLog_ByMonthDataTable
        Get
            Return Me.tableEInvoiceLog_ByMonth
        End Get
    End Property
    
    Public ReadOnly Property MemberPayLog() As MemberPayLogDataTable
        Get
            Return Me.tableMemberPayLog
        End Get
    End Property
    
    Public ReadOnly Property ParkInfo() As ParkInfoDataTable
        Get
            Return Me.tableParkInfo
        End Get
    End Property
    
    Public ReadOnly Property PlateControlList() As PlateControlListDataTable
        Get
            Return Me.tablePlateControlList
        End Get
    End Property
    
    Public ReadOnly Property RemoteLog() As RemoteLogDataTable
        Get
            Return Me.tableRemoteLog
        End Get
    End Property
    
    Public ReadOnly Property SpecialDay() As SpecialDayDataTable
        Get
            Return Me.tableSpecialDay
        End Get
    End Property
    
    Public ReadOnly Property UserData() As UserDataDataTable
        Get
            Return Me.tableUserData
        End Get
    End Property
    
    Public ReadOnly Property UserInfo() As UserInfoDataTable
        Get
            Return Me.tableUserInfo
        End Get
    End Property
    
    Public ReadOnly Property UserInfo1() As UserInfo1DataTable
        Get
            Return Me.tableUserInfo1
        End Get
    End Property
    
    Public ReadOnly Property FinalData() As FinalDataDataTable
        Get
            Return Me.tableFinalData
        End Get
    End Property
    
    Public ReadOnly Property FinalDataSc() As FinalDataScDataTable
        Get
            Return Me.tableFinalDataSc
        End Get
    End Property
    
    Public ReadOnly Property FinalCheck() As FinalCheckDataTable
        Get
            Return Me.tableFinalCheck
        End Get
    End Property
    
    Public ReadOnly Property MemberLog() As MemberLogDataTable
        Get
            Return Me.tableMemberLog
        End Get
    End Property
    
    Public ReadOnly Property MemberLogSc() As MemberLogScDataTable
        Get
            Return Me.tableMemberLogSc
        End Get
    End Property
    
    Public ReadOnly Property FinalData_ByDay() As FinalData_ByDayDataTable
        Get
            Return Me.tableFinalData_ByDay
        End Get
    End Property
    
    Public ReadOnly Property FinalData_ByDay_ByMode() As FinalData_ByDay_ByModeDataTable
        Get
            Return Me.tableFinalData_ByDay_ByMode
        End Get
    End Property
    
    Public ReadOnly Property FinalData_ByMode() As FinalData_ByModeDataTable
        Get
            Return Me.tableFinalData_ByMode
        End Get
    End Property
    
    Public ReadOnly Property FinalData_ByMonth() As FinalData_ByMonthDataTable
        Get
            Return Me.tableFinalData_ByMonth
        End Get
    End Property
    
    Public ReadOnly Property FinalData_InTime_Cs() As FinalData_InTime_CsDataTable
        Get
            Return Me.tableFinalData_InTime_Cs
        End Get
    End Property
    
    Public ReadOnly Property FinalData_UseTime_Cs() As FinalData_UseTime_CsDataTable
        Get
            Return Me.tableFinalData_UseTime_Cs
        End Get
    End Property
    
    Public ReadOnly Property UnLegal() As UnLegalDataTable
        Get
            Return Me.tableUnLegal
        End Get
    End Property
    
    Public ReadOnly Property InvoiceData() As InvoiceDataDataTable
        Get
            Return Me.tableInvoiceData
        End Get
    End Property
    
    Public ReadOnly Property InvoiceData1() As InvoiceData1DataTable
        Get
            Return Me.tableInvoiceData1
        End Get
    End Property
    
    Public ReadOnly Property Invoice_ByMonth() As Invoice_ByMonthDataTable
        Get
            Return Me.tableInvoice_ByMonth
        End Get
    End Property
    
    Public ReadOnly Property PaperMoneyLog() As PaperMoneyLogDataTable
        Get
            Return Me.tablePaperMoneyLog
        End Get
    End Property
    
    Public ReadOnly Property PaperMoneyLog3() As PaperMoneyLog3DataTable
        Get
            Return Me.tablePaperMoneyLog3
        End Get
    End Property
    
    Public ReadOnly Property TokenMoneyLog() As TokenMoneyLogDataTable
        Get
            Return Me.tableTokenMoneyLog
        End Get
    End Property
    
    Public ReadOnly Property InsertCoinLog() As InsertCoinLogDataTable
        Get
            Return Me.tableInsertCoinLog
        End Get
    End Property
    
    Public ReadOnly Property InsertCoinLog31() As InsertCoinLog31DataTable
        Get
            Return Me.tableInsertCoinLog31
        End Get
    End Property
    
    Public ReadOnly Property SupplyCoinLog() As SupplyCoinLogDataTable
        Get
            Return Me.tableSupplyCoinLog
        End Get
    End Property
    
    Public ReadOnly Property DisCountLog_Net() As DisCountLog_NetDataTable
        Get
            Return Me.tableDisCountLog_Net
        End Get
    End Property
    
    Public ReadOnly Property CalBilling() As CalBillingDataTable
        Get
            Return Me.tableCalBilling
        End Get
    End Property
    
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DataSet1 = CType(MyBase.Clone,DataSet1)
        cln.InitVars
        Return cln
    End Function
    
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    Friend Sub InitVars()
        Me.tableAllowKeySN = CType(MyBase.Tables("AllowKeySN"),AllowKeySNDataTable)
        If (Not (Me.tableAllowKeySN) Is Nothing) Then
            Me.tableAllowKeySN.InitVars
        End If
        Me.tableCarSpace = CType(MyBase.Tables("CarSpace"),CarSpaceDataTable)
        If (Not (Me.tableCarSpace) Is Nothing) Then
            Me.tableCarSpace.InitVars
        End If
        Me.tableClientData = CType(MyBase.Tables("ClientData"),ClientDataDataTable)
        If (Not (Me.tableClientData) Is Nothing) Then
            Me.tableClientData.InitVars
        End If
        Me.tableCoinLog = CType(MyBase.Tables("CoinLog"),CoinLogDataTable)
        If (Not (Me.tableCoinLog) Is Nothing) Then
            Me.tableCoinLog.InitVars
        End If
        Me.tableCoinLog2 = CType(MyBase.Tables("CoinLog2"),CoinLog2DataTable)
        If (Not (Me.tableCoinLog2) Is Nothing) Then
            Me.tableCoinLog2.InitVars
        End If
        Me.tableCoinLog3 = CType(MyBase.Tables("CoinLog3"),CoinLog3DataTable)
        If (Not (Me.tableCoinLog3) Is Nothing) Then
            Me.tableCoinLog3.InitVars
        End If
        Me.tableCoinLog31 = CType(MyBase.Tables("CoinLog31"),CoinLog31DataTable)
        If (Not (Me.tableCoinLog31) Is Nothing) Then
            Me.tableCoinLog31.InitVars
        End If
        Me.tableDayMoney = CType(MyBase.Tables("DayMoney"),DayMoneyDataTable)
        If (Not (Me.tableDayMoney) Is Nothing) Then
            Me.tableDayMoney.InitVars
        End If
        Me.tableDisCountLog = CType(MyBase.Tables("DisCountLog"),DisCountLogDataTable)
        If (Not (Me.tableDisCountLog) Is Nothing) Then
            Me.tableDisCountLog.InitVars
        End If
        Me.tableEIDiscount_Store = CType(MyBase.Tables("EIDiscount_Store"),EIDiscount_StoreDataTable)
        If (Not (Me.tableEIDiscount_Store) Is Nothing) Then
            Me.tableEIDiscount_Store.InitVars
        End If
        Me.tableEInvoice_ErrLog = CType(MyBase.Tables("EInvoice_ErrLog"),EInvoice_ErrLogDataTable)
        If (Not (Me.tableEInvoice_ErrLog) Is Nothing) Then
            Me.tableEInvoice_ErrLog.InitVars
        End If
        Me.tableEInvoiceInfo = CType(MyBase.Tables("EInvoiceInfo"),EInvoiceInfoDataTable)
        If (Not (Me.tableEInvoiceInfo) Is Nothing) Then
            Me.tableEInvoiceInfo.InitVars
        End If
        Me.tableEInvoiceInfo1 = CType(MyBase.Tables("EInvoiceInfo1"),EInvoiceInfo1DataTable)
        If (Not (Me.tableEInvoiceInfo1) Is Nothing) Then
            Me.tableEInvoiceInfo1.InitVars
        End If
        Me.tableEInvoiceLog = CType(MyBase.Tables("EInvoiceLog"),EInvoiceLogDataTable)
        If (Not (Me.tableEInvoiceLog) Is Nothing) Then
            Me.tableEInvoiceLog.InitVars
        End If
        Me.tableEInvoiceLog_ByMonth = CType(MyBase.Tables("EInvoiceLog_ByMonth"),EInvoiceLog_ByMonthDataTable)
        If (Not (Me.tableEInvoiceLog_ByMonth) Is Nothing) Then
            Me.tableEInvoiceLog_ByMonth.InitVars
        End If
        Me.tableMemberPayLog = CType(MyBase.Tables("MemberPayLog"),MemberPayLogDataTable)
        If (Not (Me.tableMemberPayLog) Is Nothing) Then
            Me.tableMemberPayLog.InitVars
        End If
        Me.tableParkInfo = CType(MyBase.Tables("ParkInfo"),ParkInfoDataTable)
        If (Not (Me.tableParkInfo) Is Nothing) Then
            Me.tableParkInfo.InitVars
        End If
        Me.tablePlateControlList = CType(MyBase.Tables("PlateControlList"),PlateControlListDataTable)
        If (Not (Me.tablePlateControlList) Is Nothing) Then
            Me.tablePlateControlList.InitVars
        End If
        Me.tableRemoteLog = CType(MyBase.Tables("RemoteLog"),RemoteLogDataTable)
        If (Not (Me.tableRemoteLog) Is Nothing) Then
            Me.tableRemoteLog.InitVars
        End If
        Me.tableSpecialDay = CType(MyBase.Tables("SpecialDay"),SpecialDayDataTable)
        If (Not (Me.tableSpecialDay) Is Nothing) Then
            Me.tableSpecialDay.InitVars
        End If
        Me.tableUserData = CType(MyBase.Tables("UserData"),UserDataDataTable)
        If (Not (Me.tableUserData) Is Nothing) Then
            Me.tableUserData.InitVars
        End If
        Me.tableUserInfo = CType(MyBase.Tables("UserInfo"),UserInfoDataTable)
        If (Not (Me.tableUserInfo) Is Nothing) Then
            Me.tableUserInfo.InitVars
        End If
        Me.tableUserInfo1 = CType(MyBase.Tables("UserInfo1"),UserInfo1DataTable)
        If (Not (Me.tableUserInfo1) Is Nothing) Then
            Me.tableUserInfo1.InitVars
        End If
        Me.tableFinalData = CType(MyBase.Tables("FinalData"),FinalDataDataTable)
        If (Not (Me.tableFinalData) Is Nothing) Then
            Me.tableFinalData.InitVars
        End If
        Me.tableFinalDataSc = CType(MyBase.Tables("FinalDataSc"),FinalDataScDataTable)
        If (Not (Me.tableFinalDataSc) Is Nothing) Then
            Me.tableFinalDataSc.InitVars
        End If
        Me.tableFinalCheck = CType(MyBase.Tables("FinalCheck"),FinalCheckDataTable)
        If (Not (Me.tableFinalCheck) Is Nothing) Then
            Me.tableFinalCheck.InitVars
        End If
        Me.tableMemberLog = CType(MyBase.Tables("MemberLog"),MemberLogDataTable)
        If (Not (Me.tableMemberLog) Is Nothing) Then
            Me.tableMemberLog.InitVars
        End If
        Me.tableMemberLogSc = CType(MyBase.Tables("MemberLogSc"),MemberLogScDataTable)
        If (Not (Me.tableMemberLogSc) Is Nothing) Then
            Me.tableMemberLogSc.InitVars
        End If
        Me.tableFinalData_ByDay = CType(MyBase.Tables("FinalData_ByDay"),FinalData_ByDayDataTable)
        If (Not (Me.tableFinalData_ByDay) Is Nothing) Then
            Me.tableFinalData_ByDay.InitVars
        End If
        Me.tableFinalData_ByDay_ByMode = CType(MyBase.Tables("FinalData_ByDay_ByMode"),FinalData_ByDay_ByModeDataTable)
        If (Not (Me.tableFinalData_ByDay_ByMode) Is Nothing) Then
            Me.tableFinalData_ByDay_ByMode.InitVars
        End If
        Me.tableFinalData_ByMode = CType(MyBase.Tables("FinalData_ByMode"),FinalData_ByModeDataTable)
        If (Not (Me.tableFinalData_ByMode) Is Nothing) Then
            Me.tableFinalData_ByMode.InitVars
        End If
        Me.tableFinalData_ByMonth = CType(MyBase.Tables("FinalData_ByMonth"),FinalData_ByMonthDataTable)
        If (Not (Me.tableFinalData_ByMonth) Is Nothing) Then
            Me.tableFinalData_ByMonth.InitVars
        End If
        Me.tableFinalData_InTime_Cs = CType(MyBase.Tables("FinalData_InTime_Cs"),FinalData_InTime_CsDataTable)
        If (Not (Me.tableFinalData_InTime_Cs) Is Nothing) Then
            Me.tableFinalData_InTime_Cs.InitVars
        End If
        Me.tableFinalData_UseTime_Cs = CType(MyBase.Tables("FinalData_UseTime_Cs"),FinalData_UseTime_CsDataTable)
        If (Not (Me.tableFinalData_UseTime_Cs) Is Nothing) Then
            Me.tableFinalData_UseTime_Cs.InitVars
        End If
        Me.tableUnLegal = CType(MyBase.Tables("UnLegal"),UnLegalDataTable)
        If (Not (Me.tableUnLegal) Is Nothing) Then
            Me.tableUnLegal.InitVars
        End If
        Me.tableInvoiceData = CType(MyBase.Tables("InvoiceData"),InvoiceDataDataTable)
        If (Not (Me.tableInvoiceData) Is Nothing) Then
            Me.tableInvoiceData.InitVars
        End If
        Me.tableInvoiceData1 = CType(MyBase.Tables("InvoiceData1"),InvoiceData1DataTable)
        If (Not (Me.tableInvoiceData1) Is Nothing) Then
            Me.tableInvoiceData1.InitVars
        End If
        Me.tableInvoice_ByMonth = CType(MyBase.Tables("Invoice_ByMonth"),Invoice_ByMonthDataTable)
        If (Not (Me.tableInvoice_ByMonth) Is Nothing) Then
            Me.tableInvoice_ByMonth.InitVars
        End If
        Me.tablePaperMoneyLog = CType(MyBase.Tables("PaperMoneyLog"),PaperMoneyLogDataTable)
        If (Not (Me.tablePaperMoneyLog) Is Nothing) Then
            Me.tablePaperMoneyLog.InitVars
        End If
        Me.tablePaperMoneyLog3 = CType(MyBase.Tables("PaperMoneyLog3"),PaperMoneyLog3DataTable)
        If (Not (Me.tablePaperMoneyLog3) Is Nothing) Then
            Me.tablePaperMoneyLog3.InitVars
        End If
        Me.tableTokenMoneyLog = CType(MyBase.Tables("TokenMoneyLog"),TokenMoneyLogDataTable)
        If (Not (Me.tableTokenMoneyLog) Is Nothing) Then
            Me.tableTokenMoneyLog.InitVars
        End If
        Me.tableInsertCoinLog = CType(MyBase.Tables("InsertCoinLog"),InsertCoinLogDataTable)
        If (Not (Me.tableInsertCoinLog) Is Nothing) Then
            Me.tableInsertCoinLog.InitVars
        End If
        Me.tableInsertCoinLog31 = CType(MyBase.Tables("InsertCoinLog31"),InsertCoinLog31DataTable)
        If (Not (Me.tableInsertCoinLog31) Is Nothing) Then
            Me.tableInsertCoinLog31.InitVars
        End If
        Me.tableSupplyCoinLog = CType(MyBase.Tables("SupplyCoinLog"),SupplyCoinLogDataTable)
        If (Not (Me.tableSupplyCoinLog) Is Nothing) Then
            Me.tableSupplyCoinLog.InitVars
        End If
        Me.tableDisCountLog_Net = CType(MyBase.Tables("DisCountLog_Net"),DisCountLog_NetDataTable)
        If (Not (Me.tableDisCountLog_Net) Is Nothing) Then
            Me.tableDisCountLog_Net.InitVars
        End If
        Me.tableCalBilling = CType(MyBase.Tables("CalBilling"),CalBillingDataTable)
        If (Not (Me.tableCalBilling) Is Nothing) Then
            Me.tableCalBilling.InitVars
        End If
    End Sub
    
    Private Sub InitClass()
        Me.DataSetName = "DataSet1"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet1.xsd"
        Me.EnforceConstraints = true
        Me.tableAllowKeySN = New AllowKeySNDataTable()
        MyBase.Tables.Add(Me.tableAllowKeySN)
        Me.tableCarSpace = New CarSpaceDataTable()
        MyBase.Tables.Add(Me.tableCarSpace)
        Me.tableClientData = New ClientDataDataTable()
        MyBase.Tables.Add(Me.tableClientData)
        Me.tableCoinLog = New CoinLogDataTable()
        MyBase.Tables.Add(Me.tableCoinLog)
        Me.tableCoinLog2 = New CoinLog2DataTable()
        MyBase.Tables.Add(Me.tableCoinLog2)
        Me.tableCoinLog3 = New CoinLog3DataTable()
        MyBase.Tables.Add(Me.tableCoinLog3)
        Me.tableCoinLog31 = New CoinLog31DataTable()
        MyBase.Tables.Add(Me.tableCoinLog31)
        Me.tableDayMoney = New DayMoneyDataTable()
        MyBase.Tables.Add(Me.tableDayMoney)
        Me.tableDisCountLog = New DisCountLogDataTable()
        MyBase.Tables.Add(Me.tableDisCountLog)
        Me.tableEIDiscount_Store = New EIDiscount_StoreDataTable()
        MyBase.Tables.Add(Me.tableEIDiscount_Store)
        Me.tableEInvoice_ErrLog = New EInvoice_ErrLogDataTable()
        MyBase.Tables.Add(Me.tableEInvoice_ErrLog)
        Me.tableEInvoiceInfo = New EInvoiceInfoDataTable()
        MyBase.Tables.Add(Me.tableEInvoiceInfo)
        Me.tableEInvoiceInfo1 = New EInvoiceInfo1DataTable()
        MyBase.Tables.Add(Me.tableEInvoiceInfo1)
        Me.tableEInvoiceLog = New EInvoiceLogDataTable()
        MyBase.Tables.Add(Me.tableEInvoiceLog)
        Me.tableEInvoiceLog_ByMonth = New EInvoiceLog_ByMonthDataTable()
        MyBase.Tables.Add(Me.tableEInvoiceLog_ByMonth)
        Me.tableMemberPayLog = New MemberPayLogDataTable()
        MyBase.Tables.Add(Me.tableMemberPayLog)
        Me.tableParkInfo = New ParkInfoDataTable()
        MyBase.Tables.Add(Me.tableParkInfo)
        Me.tablePlateControlList = New PlateControlListDataTable()
        MyBase.Tables.Add(Me.tablePlateControlList)
        Me.tableRemoteLog = New RemoteLogDataTable()
        MyBase.Tables.Add(Me.tableRemoteLog)
        Me.tableSpecialDay = New SpecialDayDataTable()
        MyBase.Tables.Add(Me.tableSpecialDay)
        Me.tableUserData = New UserDataDataTable()
        MyBase.Tables.Add(Me.tableUserData)
        Me.tableUserInfo = New UserInfoDataTable()
        MyBase.Tables.Add(Me.tableUserInfo)
        Me.tableUserInfo1 = New UserInfo1DataTable()
        MyBase.Tables.Add(Me.tableUserInfo1)
        Me.tableFinalData = New FinalDataDataTable()
        MyBase.Tables.Add(Me.tableFinalData)
        Me.tableFinalDataSc = New FinalDataScDataTable()
        MyBase.Tables.Add(Me.tableFinalDataSc)
        Me.tableFinalCheck = New FinalCheckDataTable()
        MyBase.Tables.Add(Me.tableFinalCheck)
        Me.tableMemberLog = New MemberLogDataTable()
        MyBase.Tables.Add(Me.tableMemberLog)
        Me.tableMemberLogSc = New MemberLogScDataTable()
        MyBase.Tables.Add(Me.tableMemberLogSc)
        Me.tableFinalData_ByDay = New FinalData_ByDayDataTable()
        MyBase.Tables.Add(Me.tableFinalData_ByDay)
        Me.tableFinalData_ByDay_ByMode = New FinalData_ByDay_ByModeDataTable()
        MyBase.Tables.Add(Me.tableFinalData_ByDay_ByMode)
        Me.tableFinalData_ByMode = New FinalData_ByModeDataTable()
        MyBase.Tables.Add(Me.tableFinalData_ByMode)
        Me.tableFinalData_ByMonth = New FinalData_ByMonthDataTable()
        MyBase.Tables.Add(Me.tableFinalData_ByMonth)
        Me.tableFinalData_InTime_Cs = New FinalData_InTime_CsDataTable()
        MyBase.Tables.Add(Me.tableFinalData_InTime_Cs)
        Me.tableFinalData_UseTime_Cs = New FinalData_UseTime_CsDataTable()
        MyBase.Tables.Add(Me.tableFinalData_UseTime_Cs)
        Me.tableUnLegal = New UnLegalDataTable()
        MyBase.Tables.Add(Me.tableUnLegal)
        Me.tableInvoiceData = New InvoiceDataDataTable()
        MyBase.Tables.Add(Me.tableInvoiceData)
        Me.tableInvoiceData1 = New InvoiceData1DataTable()
        MyBase.Tables.Add(Me.tableInvoiceData1)
        Me.tableInvoice_ByMonth = New Invoice_ByMonthDataTable()
        MyBase.Tables.Add(Me.tableInvoice_ByMonth)
        Me.tablePaperMoneyLog = New PaperMoneyLogDataTable()
        MyBase.Tables.Add(Me.tablePaperMoneyLog)
        Me.tablePaperMoneyLog3 = New PaperMoneyLog3DataTable()
        MyBase.Tables.Add(Me.tablePaperMoneyLog3)
        Me.tableTokenMoneyLog = New TokenMoneyLogDataTable()
        MyBase.Tables.Add(Me.tableTokenMoneyLog)
        Me.tableInsertCoinLog = New InsertCoinLogDataTable()
        MyBase.Tables.Add(Me.tableInsertCoinLog)
        Me.tableInsertCoinLog31 = New InsertCoinLog31DataTable()
        MyBase.Tables.Add(Me.tableInsertCoinLog31)
        Me.tableSupplyCoinLog = New SupplyCoinLogDataTable()
        MyBase.Tables.Add(Me.tableSupplyCoinLog)
        Me.tableDisCountLog_Net = New DisCountLog_NetDataTable()
        MyBase.Tables.Add(Me.tableDisCountLog_Net)
        Me.tableCalBilling = New CalBillingDataTable()
        MyBase.Tables.Add(Me.tableCalBilling)
    End Sub
    
    Public Delegate Sub EInvoiceLogRowChangeEventHandler(ByVal sender As Object, ByVal e As EInvoiceLogRowChangeEvent)
    
    Public Delegate Sub EInvoiceLog_ByMonthRowChangeEventHandler(ByVal sender As Object, ByVal e As EInvoiceLog_ByMonthRowChangeEvent)
    
    Partial Public Class EInvoiceLogDataTable
        Inherits Global.System.Data.TypedTableBase(Of EInvoiceLogRow)
        
        Private columnLogSN As Global.System.Data.DataColumn
        
        Private columnParkID As Global.System.Data.DataColumn
        
        Private columnMachineID As Global.System.Data.DataColumn
        
        Private columnUID As Global.System.Data.DataColumn
        
        Private columnInvoiceSN As Global.System.Data.DataColumn
        
        Private columnInvoiceDate As Global.System.Data.DataColumn
        
        Private columnInvoiceMoney As Global.System.Data.DataColumn
        
        Private columnBuyerIdentifier As Global.System.Data.DataColumn
        
        Private columnDonateMark As Global.System.Data.DataColumn
        
        Private columnPrintMark As Global.System.Data.DataColumn
        
        Private columnRandomNumber As Global.System.Data.DataColumn
        
        Private columnCarrierType As Global.System.Data.DataColumn
        
        Private columnCarrierId1 As Global.System.Data.DataColumn
        
        Private columnCarrierId2 As Global.System.Data.DataColumn
        
        Private columnNPOBAN As Global.System.Data.DataColumn
        
        Private columnPrintState As Global.System.Data.DataColumn
        
        Private columnTransferDone As Global.System.Data.DataColumn
        
        Private columnReserve1 As Global.System.Data.DataColumn
        
        Private columnReserve2 As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event EInvoiceLogRowChanging As EInvoiceLogRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event EInvoiceLogRowChanged As EInvoiceLogRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event EInvoiceLogRowDeleting As EInvoiceLogRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event EInvoiceLogRowDeleted As EInvoiceLogRowChangeEventHandler
        
        Public Sub New()
            MyBase.New
            Me.TableName = "EInvoiceLog"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property LogSNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogSN
            End Get
        End Property
        
        Public ReadOnly Property ParkIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParkID
            End Get
        End Property
        
        Public ReadOnly Property MachineIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMachineID
            End Get
        End Property
        
        Public ReadOnly Property UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUID
            End Get
        End Property
        
        Public ReadOnly Property InvoiceSNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoiceSN
            End Get
        End Property
        
        Public ReadOnly Property InvoiceDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoiceDate
            End Get
        End Property
        
        Public ReadOnly Property InvoiceMoneyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoiceMoney
            End Get
        End Property
        
        Public ReadOnly Property BuyerIdentifierColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBuyerIdentifier
            End Get
        End Property
        
        Public ReadOnly Property DonateMarkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDonateMark
            End Get
        End Property
        
        Public ReadOnly Property PrintMarkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrintMark
            End Get
        End Property
        
        Public ReadOnly Property RandomNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRandomNumber
            End Get
        End Property
        
        Public ReadOnly Property CarrierTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCarrierType
            End Get
        End Property
        
        Public ReadOnly Property CarrierId1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCarrierId1
            End Get
        End Property
        
        Public ReadOnly Property CarrierId2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCarrierId2
            End Get
        End Property
        
        Public ReadOnly Property NPOBANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNPOBAN
            End Get
        End Property
        
        Public ReadOnly Property PrintStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrintState
            End Get
        End Property
        
        Public ReadOnly Property TransferDoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransferDone
            End Get
        End Property
        
        Public ReadOnly Property Reserve1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnReserve1
            End Get
        End Property
        
        Public ReadOnly Property Reserve2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnReserve2
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As EInvoiceLogRow
            Get
                Return CType(Me.Rows(index),EInvoiceLogRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddEInvoiceLogRow(ByVal row As EInvoiceLogRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddEInvoiceLogRow( _
                    ByVal ParkID As String,  _
                    ByVal MachineID As String,  _
                    ByVal UID As String,  _
                    ByVal InvoiceSN As String,  _
                    ByVal InvoiceDate As Date,  _
                    ByVal InvoiceMoney As Integer,  _
                    ByVal BuyerIdentifier As String,  _
                    ByVal DonateMark As String,  _
                    ByVal PrintMark As String,  _
                    ByVal RandomNumber As String,  _
                    ByVal CarrierType As String,  _
                    ByVal CarrierId1 As String,  _
                    ByVal CarrierId2 As String,  _
                    ByVal NPOBAN As String,  _
                    ByVal PrintState As Byte,  _
                    ByVal TransferDone As Boolean,  _
                    ByVal Reserve1 As String,  _
                    ByVal Reserve2 As String) As EInvoiceLogRow
            Dim rowEInvoiceLogRow As EInvoiceLogRow = CType(Me.NewRow, EInvoiceLogRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, ParkID, MachineID, UID, InvoiceSN, InvoiceDate, InvoiceMoney, BuyerIdentifier, DonateMark, PrintMark, RandomNumber, CarrierType, CarrierId1, CarrierId2, NPOBAN, PrintState, TransferDone, Reserve1, Reserve2}
            rowEInvoiceLogRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEInvoiceLogRow)
            Return rowEInvoiceLogRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindByInvoiceSN(ByVal InvoiceSN As String) As EInvoiceLogRow
            Return CType(Me.Rows.Find(New Object() {InvoiceSN}), EInvoiceLogRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EInvoiceLogDataTable = CType(MyBase.Clone, EInvoiceLogDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EInvoiceLogDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnLogSN = MyBase.Columns("LogSN")
            Me.columnParkID = MyBase.Columns("ParkID")
            Me.columnMachineID = MyBase.Columns("MachineID")
            Me.columnUID = MyBase.Columns("UID")
            Me.columnInvoiceSN = MyBase.Columns("InvoiceSN")
            Me.columnInvoiceDate = MyBase.Columns("InvoiceDate")
            Me.columnInvoiceMoney = MyBase.Columns("InvoiceMoney")
            Me.columnBuyerIdentifier = MyBase.Columns("BuyerIdentifier")
            Me.columnDonateMark = MyBase.Columns("DonateMark")
            Me.columnPrintMark = MyBase.Columns("PrintMark")
            Me.columnRandomNumber = MyBase.Columns("RandomNumber")
            Me.columnCarrierType = MyBase.Columns("CarrierType")
            Me.columnCarrierId1 = MyBase.Columns("CarrierId1")
            Me.columnCarrierId2 = MyBase.Columns("CarrierId2")
            Me.columnNPOBAN = MyBase.Columns("NPOBAN")
            Me.columnPrintState = MyBase.Columns("PrintState")
            Me.columnTransferDone = MyBase.Columns("TransferDone")
            Me.columnReserve1 = MyBase.Columns("Reserve1")
            Me.columnReserve2 = MyBase.Columns("Reserve2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnLogSN = New Global.System.Data.DataColumn("LogSN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogSN)
            Me.columnParkID = New Global.System.Data.DataColumn("ParkID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParkID)
            Me.columnMachineID = New Global.System.Data.DataColumn("MachineID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMachineID)
            Me.columnUID = New Global.System.Data.DataColumn("UID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUID)
            Me.columnInvoiceSN = New Global.System.Data.DataColumn("InvoiceSN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceSN)
            Me.columnInvoiceDate = New Global.System.Data.DataColumn("InvoiceDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceDate)
            Me.columnInvoiceMoney = New Global.System.Data.DataColumn("InvoiceMoney", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceMoney)
            Me.columnBuyerIdentifier = New Global.System.Data.DataColumn("BuyerIdentifier", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBuyerIdentifier)
            Me.columnDonateMark = New Global.System.Data.DataColumn("DonateMark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDonateMark)
            Me.columnPrintMark = New Global.System.Data.DataColumn("PrintMark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrintMark)
            Me.columnRandomNumber = New Global.System.Data.DataColumn("RandomNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRandomNumber)
            Me.columnCarrierType = New Global.System.Data.DataColumn("CarrierType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarrierType)
            Me.columnCarrierId1 = New Global.System.Data.DataColumn("CarrierId1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarrierId1)
            Me.columnCarrierId2 = New Global.System.Data.DataColumn("CarrierId2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarrierId2)
            Me.columnNPOBAN = New Global.System.Data.DataColumn("NPOBAN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNPOBAN)
            Me.columnPrintState = New Global.System.Data.DataColumn("PrintState", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrintState)
            Me.columnTransferDone = New Global.System.Data.DataColumn("TransferDone", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransferDone)
            Me.columnReserve1 = New Global.System.Data.DataColumn("Reserve1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReserve1)
            Me.columnReserve2 = New Global.System.Data.DataColumn("Reserve2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReserve2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnInvoiceSN}, true))
            Me.columnLogSN.AutoIncrement = true
            Me.columnLogSN.AutoIncrementSeed = -1
            Me.columnLogSN.AutoIncrementStep = -1
            Me.columnLogSN.AllowDBNull = false
            Me.columnLogSN.ReadOnly = true
            Me.columnParkID.AllowDBNull = false
            Me.columnParkID.MaxLength = 10
            Me.columnMachineID.AllowDBNull = false
            Me.columnMachineID.MaxLength = 1
            Me.columnUID.AllowDBNull = false
            Me.columnUID.MaxLength = 16
            Me.columnInvoiceSN.AllowDBNull = false
            Me.columnInvoiceSN.Unique = true
            Me.columnInvoiceSN.MaxLength = 10
            Me.columnInvoiceDate.AllowDBNull = false
            Me.columnInvoiceMoney.AllowDBNull = false
            Me.columnBuyerIdentifier.AllowDBNull = false
            Me.columnBuyerIdentifier.MaxLength = 10
            Me.columnDonateMark.AllowDBNull = false
            Me.columnDonateMark.MaxLength = 1
            Me.columnPrintMark.AllowDBNull = false
            Me.columnPrintMark.MaxLength = 1
            Me.columnRandomNumber.AllowDBNull = false
            Me.columnRandomNumber.MaxLength = 4
            Me.columnCarrierType.AllowDBNull = false
            Me.columnCarrierType.MaxLength = 6
            Me.columnCarrierId1.AllowDBNull = false
            Me.columnCarrierId1.MaxLength = 16
            Me.columnCarrierId2.AllowDBNull = false
            Me.columnCarrierId2.MaxLength = 16
            Me.columnNPOBAN.AllowDBNull = false
            Me.columnNPOBAN.MaxLength = 8
            Me.columnPrintState.AllowDBNull = false
            Me.columnTransferDone.AllowDBNull = false
            Me.columnReserve1.AllowDBNull = false
            Me.columnReserve1.MaxLength = 10
            Me.columnReserve2.AllowDBNull = false
            Me.columnReserve2.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewEInvoiceLogRow() As EInvoiceLogRow
            Return CType(Me.NewRow, EInvoiceLogRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EInvoiceLogRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EInvoiceLogRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.EInvoiceLogRowChangedEvent) Is Nothing) Then
                RaiseEvent EInvoiceLogRowChanged(Me, New EInvoiceLogRowChangeEvent(CType(e.Row,EInvoiceLogRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.EInvoiceLogRowChangingEvent) Is Nothing) Then
                RaiseEvent EInvoiceLogRowChanging(Me, New EInvoiceLogRowChangeEvent(CType(e.Row,EInvoiceLogRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.EInvoiceLogRowDeletedEvent) Is Nothing) Then
                RaiseEvent EInvoiceLogRowDeleted(Me, New EInvoiceLogRowChangeEvent(CType(e.Row,EInvoiceLogRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.EInvoiceLogRowDeletingEvent) Is Nothing) Then
                RaiseEvent EInvoiceLogRowDeleting(Me, New EInvoiceLogRowChangeEvent(CType(e.Row,EInvoiceLogRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveEInvoiceLogRow(ByVal row As EInvoiceLogRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet1 = New DataSet1()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "EInvoiceLogDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class EInvoiceLog_ByMonthDataTable
        Inherits Global.System.Data.TypedTableBase(Of EInvoiceLog_ByMonthRow)
        
        Private columnPTime As Global.System.Data.DataColumn
        
        Private columnTotalaPay As Global.System.Data.DataColumn
        
        Private columnTotalaPCount As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "EInvoiceLog_ByMonth"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property PTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property TotalaPayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalaPay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property TotalaPCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalaPCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As EInvoiceLog_ByMonthRow
            Get
                Return CType(Me.Rows(index),EInvoiceLog_ByMonthRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event EInvoiceLog_ByMonthRowChanging As EInvoiceLog_ByMonthRowChangeEventHandler
        
        Public Event EInvoiceLog_ByMonthRowChanged As EInvoiceLog_ByMonthRowChangeEventHandler
        
        Public Event EInvoiceLog_ByMonthRowDeleting As EInvoiceLog_ByMonthRowChangeEventHandler
        
        Public Event EInvoiceLog_ByMonthRowDeleted As EInvoiceLog_ByMonthRowChangeEventHandler
        
        Public Overloads Sub AddEInvoiceLog_ByMonthRow(ByVal row As EInvoiceLog_ByMonthRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EInvoiceLog_ByMonthDataTable = CType(MyBase.Clone,EInvoiceLog_ByMonthDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EInvoiceLog_ByMonthDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnPTime = MyBase.Columns("PTime")
            Me.columnTotalaPay = MyBase.Columns("TotalaPay")
            Me.columnTotalaPCount = MyBase.Columns("TotalaPCount")
        End Sub
        
        Private Sub InitClass()
            Me.columnPTime = New Global.System.Data.DataColumn("PTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTime)
            Me.columnTotalaPay = New Global.System.Data.DataColumn("TotalaPay", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalaPay)
            Me.columnTotalaPCount = New Global.System.Data.DataColumn("TotalaPCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalaPCount)
        End Sub
        
        Public Function NewEInvoiceLog_ByMonthRow() As EInvoiceLog_ByMonthRow
            Return CType(Me.NewRow,EInvoiceLog_ByMonthRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EInvoiceLog_ByMonthRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EInvoiceLog_ByMonthRow)
        End Function
        
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.EInvoiceLog_ByMonthRowChangedEvent) Is Nothing) Then
                RaiseEvent EInvoiceLog_ByMonthRowChanged(Me, New EInvoiceLog_ByMonthRowChangeEvent(CType(e.Row,EInvoiceLog_ByMonthRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.EInvoiceLog_ByMonthRowChangingEvent) Is Nothing) Then
                RaiseEvent EInvoiceLog_ByMonthRowChanging(Me, New EInvoiceLog_ByMonthRowChangeEvent(CType(e.Row,EInvoiceLog_ByMonthRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.EInvoiceLog_ByMonthRowDeletedEvent) Is Nothing) Then
                RaiseEvent EInvoiceLog_ByMonthRowDeleted(Me, New EInvoiceLog_ByMonthRowChangeEvent(CType(e.Row,EInvoiceLog_ByMonthRow), e.Action))
            End If
        End Sub
        
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.EInvoiceLog_ByMonthRowDeletingEvent) Is Nothing) Then
                RaiseEvent EInvoiceLog_ByMonthRowDeleting(Me, New EInvoiceLog_ByMonthRowChangeEvent(CType(e.Row,EInvoiceLog_ByMonthRow), e.Action))
            End If
        End Sub
    End Class
    
    Partial Public Class AllowKeySNDataTable
        Inherits Global.System.Data.TypedTableBase(Of AllowKeySNRow)
        
        Private columnLogSN As Global.System.Data.DataColumn
        
        Private columnKeySN As Global.System.Data.DataColumn
        
        Private columnStoreName As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnIsDisable As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "AllowKeySN"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property LogSNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogSN
            End Get
        End Property
        
        Public ReadOnly Property KeySNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKeySN
            End Get
        End Property
        
        Public ReadOnly Property StoreNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStoreName
            End Get
        End Property
        
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        Public ReadOnly Property IsDisableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsDisable
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As AllowKeySNRow
            Get
                Return CType(Me.Rows(index),AllowKeySNRow)
            End Get
        End Property
        
        Public Overloads Sub AddAllowKeySNRow(ByVal row As AllowKeySNRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AllowKeySNDataTable = CType(MyBase.Clone,AllowKeySNDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AllowKeySNDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnLogSN = MyBase.Columns("LogSN")
            Me.columnKeySN = MyBase.Columns("KeySN")
            Me.columnStoreName = MyBase.Columns("StoreName")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnIsDisable = MyBase.Columns("IsDisable")
        End Sub
        
        Private Sub InitClass()
            Me.columnLogSN = New Global.System.Data.DataColumn("LogSN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogSN)
            Me.columnKeySN = New Global.System.Data.DataColumn("KeySN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKeySN)
            Me.columnStoreName = New Global.System.Data.DataColumn("StoreName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStoreName)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnIsDisable = New Global.System.Data.DataColumn("IsDisable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsDisable)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLogSN}, true))
            Me.columnLogSN.AutoIncrement = true
            Me.columnLogSN.AutoIncrementSeed = -1
            Me.columnLogSN.AutoIncrementStep = -1
            Me.columnLogSN.AllowDBNull = false
            Me.columnLogSN.ReadOnly = true
            Me.columnLogSN.Unique = true
            Me.columnKeySN.AllowDBNull = false
            Me.columnIsDisable.AllowDBNull = false
            Me.columnIsDisable.DefaultValue = CType(false,Boolean)
        End Sub
        
        Public Function NewAllowKeySNRow() As AllowKeySNRow
            Return CType(Me.NewRow,AllowKeySNRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AllowKeySNRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AllowKeySNRow)
        End Function
    End Class
    
    Partial Public Class CarSpaceDataTable
        Inherits Global.System.Data.TypedTableBase(Of CarSpaceRow)
        
        Private columnTotalSpace As Global.System.Data.DataColumn
        
        Private columnNormalUse As Global.System.Data.DataColumn
        
        Private columnMemberUse As Global.System.Data.DataColumn
        
        Private columnHoldSpace As Global.System.Data.DataColumn
        
        Private columnArea1 As Global.System.Data.DataColumn
        
        Private columnArea2 As Global.System.Data.DataColumn
        
        Private columnArea3 As Global.System.Data.DataColumn
        
        Private columnArea4 As Global.System.Data.DataColumn
        
        Private columnArea5 As Global.System.Data.DataColumn
        
        Private columnArea6 As Global.System.Data.DataColumn
        
        Private columnArea7 As Global.System.Data.DataColumn
        
        Private columnArea8 As Global.System.Data.DataColumn
        
        Private columnArea9 As Global.System.Data.DataColumn
        
        Private columnArea10 As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "CarSpace"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property TotalSpaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalSpace
            End Get
        End Property
        
        Public ReadOnly Property NormalUseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNormalUse
            End Get
        End Property
        
        Public ReadOnly Property MemberUseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMemberUse
            End Get
        End Property
        
        Public ReadOnly Property HoldSpaceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHoldSpace
            End Get
        End Property
        
        Public ReadOnly Property Area1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnArea1
            End Get
        End Property
        
        Public ReadOnly Property Area2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnArea2
            End Get
        End Property
        
        Public ReadOnly Property Area3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnArea3
            End Get
        End Property
        
        Public ReadOnly Property Area4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnArea4
            End Get
        End Property
        
        Public ReadOnly Property Area5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnArea5
            End Get
        End Property
        
        Public ReadOnly Property Area6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnArea6
            End Get
        End Property
        
        Public ReadOnly Property Area7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnArea7
            End Get
        End Property
        
        Public ReadOnly Property Area8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnArea8
            End Get
        End Property
        
        Public ReadOnly Property Area9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnArea9
            End Get
        End Property
        
        Public ReadOnly Property Area10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnArea10
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As CarSpaceRow
            Get
                Return CType(Me.Rows(index),CarSpaceRow)
            End Get
        End Property
        
        Public Overloads Sub AddCarSpaceRow(ByVal row As CarSpaceRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CarSpaceDataTable = CType(MyBase.Clone,CarSpaceDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CarSpaceDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnTotalSpace = MyBase.Columns("TotalSpace")
            Me.columnNormalUse = MyBase.Columns("NormalUse")
            Me.columnMemberUse = MyBase.Columns("MemberUse")
            Me.columnHoldSpace = MyBase.Columns("HoldSpace")
            Me.columnArea1 = MyBase.Columns("Area1")
            Me.columnArea2 = MyBase.Columns("Area2")
            Me.columnArea3 = MyBase.Columns("Area3")
            Me.columnArea4 = MyBase.Columns("Area4")
            Me.columnArea5 = MyBase.Columns("Area5")
            Me.columnArea6 = MyBase.Columns("Area6")
            Me.columnArea7 = MyBase.Columns("Area7")
            Me.columnArea8 = MyBase.Columns("Area8")
            Me.columnArea9 = MyBase.Columns("Area9")
            Me.columnArea10 = MyBase.Columns("Area10")
        End Sub
        
        Private Sub InitClass()
            Me.columnTotalSpace = New Global.System.Data.DataColumn("TotalSpace", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalSpace)
            Me.columnNormalUse = New Global.System.Data.DataColumn("NormalUse", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNormalUse)
            Me.columnMemberUse = New Global.System.Data.DataColumn("MemberUse", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMemberUse)
            Me.columnHoldSpace = New Global.System.Data.DataColumn("HoldSpace", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHoldSpace)
            Me.columnArea1 = New Global.System.Data.DataColumn("Area1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArea1)
            Me.columnArea2 = New Global.System.Data.DataColumn("Area2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArea2)
            Me.columnArea3 = New Global.System.Data.DataColumn("Area3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArea3)
            Me.columnArea4 = New Global.System.Data.DataColumn("Area4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArea4)
            Me.columnArea5 = New Global.System.Data.DataColumn("Area5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArea5)
            Me.columnArea6 = New Global.System.Data.DataColumn("Area6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArea6)
            Me.columnArea7 = New Global.System.Data.DataColumn("Area7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArea7)
            Me.columnArea8 = New Global.System.Data.DataColumn("Area8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArea8)
            Me.columnArea9 = New Global.System.Data.DataColumn("Area9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArea9)
            Me.columnArea10 = New Global.System.Data.DataColumn("Area10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArea10)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTotalSpace}, true))
            Me.columnTotalSpace.AllowDBNull = false
            Me.columnTotalSpace.Unique = true
            Me.columnNormalUse.AllowDBNull = false
            Me.columnMemberUse.AllowDBNull = false
            Me.columnHoldSpace.AllowDBNull = false
            Me.columnArea1.AllowDBNull = false
            Me.columnArea2.AllowDBNull = false
            Me.columnArea3.AllowDBNull = false
            Me.columnArea4.AllowDBNull = false
            Me.columnArea5.AllowDBNull = false
            Me.columnArea6.AllowDBNull = false
            Me.columnArea7.AllowDBNull = false
            Me.columnArea8.AllowDBNull = false
            Me.columnArea9.AllowDBNull = false
            Me.columnArea10.AllowDBNull = false
        End Sub
        
        Public Function NewCarSpaceRow() As CarSpaceRow
            Return CType(Me.NewRow,CarSpaceRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CarSpaceRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CarSpaceRow)
        End Function
    End Class
    
    Partial Public Class ClientDataDataTable
        Inherits Global.System.Data.TypedTableBase(Of ClientDataRow)
        
        Private columnClientIP As Global.System.Data.DataColumn
        
        Private columnClientName As Global.System.Data.DataColumn
        
        Private columnClientPort As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "ClientData"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property ClientIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientIP
            End Get
        End Property
        
        Public ReadOnly Property ClientNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientName
            End Get
        End Property
        
        Public ReadOnly Property ClientPortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientPort
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As ClientDataRow
            Get
                Return CType(Me.Rows(index),ClientDataRow)
            End Get
        End Property
        
        Public Overloads Sub AddClientDataRow(ByVal row As ClientDataRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ClientDataDataTable = CType(MyBase.Clone,ClientDataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ClientDataDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnClientIP = MyBase.Columns("ClientIP")
            Me.columnClientName = MyBase.Columns("ClientName")
            Me.columnClientPort = MyBase.Columns("ClientPort")
        End Sub
        
        Private Sub InitClass()
            Me.columnClientIP = New Global.System.Data.DataColumn("ClientIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientIP)
            Me.columnClientName = New Global.System.Data.DataColumn("ClientName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientName)
            Me.columnClientPort = New Global.System.Data.DataColumn("ClientPort", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientPort)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnClientIP}, true))
            Me.columnClientIP.AllowDBNull = false
            Me.columnClientIP.Unique = true
            Me.columnClientPort.AllowDBNull = false
        End Sub
        
        Public Function NewClientDataRow() As ClientDataRow
            Return CType(Me.NewRow,ClientDataRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ClientDataRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ClientDataRow)
        End Function
    End Class
    
    Partial Public Class CoinLogDataTable
        Inherits Global.System.Data.TypedTableBase(Of CoinLogRow)
        
        Private columnLogSN As Global.System.Data.DataColumn
        
        Private columnLogTime As Global.System.Data.DataColumn
        
        Private columnRemoteIP As Global.System.Data.DataColumn
        
        Private columnOperName As Global.System.Data.DataColumn
        
        Private columnUserID As Global.System.Data.DataColumn
        
        Private columnCheckDone As Global.System.Data.DataColumn
        
        Private columnCoin50 As Global.System.Data.DataColumn
        
        Private columnCoin10 As Global.System.Data.DataColumn
        
        Private columnCoin5 As Global.System.Data.DataColumn
        
        Private columnCoin1 As Global.System.Data.DataColumn
        
        Private columnTotalCoin As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "CoinLog"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property LogSNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogSN
            End Get
        End Property
        
        Public ReadOnly Property LogTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogTime
            End Get
        End Property
        
        Public ReadOnly Property RemoteIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemoteIP
            End Get
        End Property
        
        Public ReadOnly Property OperNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOperName
            End Get
        End Property
        
        Public ReadOnly Property UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserID
            End Get
        End Property
        
        Public ReadOnly Property CheckDoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckDone
            End Get
        End Property
        
        Public ReadOnly Property Coin50Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoin50
            End Get
        End Property
        
        Public ReadOnly Property Coin10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoin10
            End Get
        End Property
        
        Public ReadOnly Property Coin5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoin5
            End Get
        End Property
        
        Public ReadOnly Property Coin1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoin1
            End Get
        End Property
        
        Public ReadOnly Property TotalCoinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalCoin
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As CoinLogRow
            Get
                Return CType(Me.Rows(index),CoinLogRow)
            End Get
        End Property
        
        Public Overloads Sub AddCoinLogRow(ByVal row As CoinLogRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CoinLogDataTable = CType(MyBase.Clone,CoinLogDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CoinLogDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnLogSN = MyBase.Columns("LogSN")
            Me.columnLogTime = MyBase.Columns("LogTime")
            Me.columnRemoteIP = MyBase.Columns("RemoteIP")
            Me.columnOperName = MyBase.Columns("OperName")
            Me.columnUserID = MyBase.Columns("UserID")
            Me.columnCheckDone = MyBase.Columns("CheckDone")
            Me.columnCoin50 = MyBase.Columns("Coin50")
            Me.columnCoin10 = MyBase.Columns("Coin10")
            Me.columnCoin5 = MyBase.Columns("Coin5")
            Me.columnCoin1 = MyBase.Columns("Coin1")
            Me.columnTotalCoin = MyBase.Columns("TotalCoin")
        End Sub
        
        Private Sub InitClass()
            Me.columnLogSN = New Global.System.Data.DataColumn("LogSN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogSN)
            Me.columnLogTime = New Global.System.Data.DataColumn("LogTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogTime)
            Me.columnRemoteIP = New Global.System.Data.DataColumn("RemoteIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemoteIP)
            Me.columnOperName = New Global.System.Data.DataColumn("OperName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOperName)
            Me.columnUserID = New Global.System.Data.DataColumn("UserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            Me.columnCheckDone = New Global.System.Data.DataColumn("CheckDone", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckDone)
            Me.columnCoin50 = New Global.System.Data.DataColumn("Coin50", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoin50)
            Me.columnCoin10 = New Global.System.Data.DataColumn("Coin10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoin10)
            Me.columnCoin5 = New Global.System.Data.DataColumn("Coin5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoin5)
            Me.columnCoin1 = New Global.System.Data.DataColumn("Coin1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoin1)
            Me.columnTotalCoin = New Global.System.Data.DataColumn("TotalCoin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalCoin)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLogSN}, true))
            Me.columnLogSN.AutoIncrement = true
            Me.columnLogSN.AutoIncrementSeed = -1
            Me.columnLogSN.AutoIncrementStep = -1
            Me.columnLogSN.AllowDBNull = false
            Me.columnLogSN.ReadOnly = true
            Me.columnLogSN.Unique = true
        End Sub
        
        Public Function NewCoinLogRow() As CoinLogRow
            Return CType(Me.NewRow,CoinLogRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CoinLogRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CoinLogRow)
        End Function
    End Class
    
    Partial Public Class CoinLog2DataTable
        Inherits Global.System.Data.TypedTableBase(Of CoinLog2Row)
        
        Private columnLogSN As Global.System.Data.DataColumn
        
        Private columnLogTime As Global.System.Data.DataColumn
        
        Private columnCoin50 As Global.System.Data.DataColumn
        
        Private columnCoin10 As Global.System.Data.DataColumn
        
        Private columnCoin5 As Global.System.Data.DataColumn
        
        Private columnCoin1 As Global.System.Data.DataColumn
        
        Private columnTotalCoin As Global.System.Data.DataColumn
        
        Private columnRemoteIP As Global.System.Data.DataColumn
        
        Private columnOperName As Global.System.Data.DataColumn
        
        Private columnUserID As Global.System.Data.DataColumn
        
        Private columnCheckDone As Global.System.Data.DataColumn
        
        Private columnStationID As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "CoinLog2"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property LogSNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogSN
            End Get
        End Property
        
        Public ReadOnly Property LogTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogTime
            End Get
        End Property
        
        Public ReadOnly Property Coin50Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoin50
            End Get
        End Property
        
        Public ReadOnly Property Coin10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoin10
            End Get
        End Property
        
        Public ReadOnly Property Coin5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoin5
            End Get
        End Property
        
        Public ReadOnly Property Coin1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoin1
            End Get
        End Property
        
        Public ReadOnly Property TotalCoinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalCoin
            End Get
        End Property
        
        Public ReadOnly Property RemoteIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemoteIP
            End Get
        End Property
        
        Public ReadOnly Property OperNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOperName
            End Get
        End Property
        
        Public ReadOnly Property UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserID
            End Get
        End Property
        
        Public ReadOnly Property CheckDoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckDone
            End Get
        End Property
        
        Public ReadOnly Property StationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStationID
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As CoinLog2Row
            Get
                Return CType(Me.Rows(index),CoinLog2Row)
            End Get
        End Property
        
        Public Overloads Sub AddCoinLog2Row(ByVal row As CoinLog2Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CoinLog2DataTable = CType(MyBase.Clone,CoinLog2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CoinLog2DataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnLogSN = MyBase.Columns("LogSN")
            Me.columnLogTime = MyBase.Columns("LogTime")
            Me.columnCoin50 = MyBase.Columns("Coin50")
            Me.columnCoin10 = MyBase.Columns("Coin10")
            Me.columnCoin5 = MyBase.Columns("Coin5")
            Me.columnCoin1 = MyBase.Columns("Coin1")
            Me.columnTotalCoin = MyBase.Columns("TotalCoin")
            Me.columnRemoteIP = MyBase.Columns("RemoteIP")
            Me.columnOperName = MyBase.Columns("OperName")
            Me.columnUserID = MyBase.Columns("UserID")
            Me.columnCheckDone = MyBase.Columns("CheckDone")
            Me.columnStationID = MyBase.Columns("StationID")
        End Sub
        
        Private Sub InitClass()
            Me.columnLogSN = New Global.System.Data.DataColumn("LogSN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogSN)
            Me.columnLogTime = New Global.System.Data.DataColumn("LogTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogTime)
            Me.columnCoin50 = New Global.System.Data.DataColumn("Coin50", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoin50)
            Me.columnCoin10 = New Global.System.Data.DataColumn("Coin10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoin10)
            Me.columnCoin5 = New Global.System.Data.DataColumn("Coin5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoin5)
            Me.columnCoin1 = New Global.System.Data.DataColumn("Coin1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoin1)
            Me.columnTotalCoin = New Global.System.Data.DataColumn("TotalCoin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalCoin)
            Me.columnRemoteIP = New Global.System.Data.DataColumn("RemoteIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemoteIP)
            Me.columnOperName = New Global.System.Data.DataColumn("OperName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOperName)
            Me.columnUserID = New Global.System.Data.DataColumn("UserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            Me.columnCheckDone = New Global.System.Data.DataColumn("CheckDone", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckDone)
            Me.columnStationID = New Global.System.Data.DataColumn("StationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStationID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLogSN}, true))
            Me.columnLogSN.AutoIncrement = true
            Me.columnLogSN.AutoIncrementSeed = -1
            Me.columnLogSN.AutoIncrementStep = -1
            Me.columnLogSN.AllowDBNull = false
            Me.columnLogSN.ReadOnly = true
            Me.columnLogSN.Unique = true
        End Sub
        
        Public Function NewCoinLog2Row() As CoinLog2Row
            Return CType(Me.NewRow,CoinLog2Row)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CoinLog2Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CoinLog2Row)
        End Function
    End Class
    
    Partial Public Class CoinLog3DataTable
        Inherits Global.System.Data.TypedTableBase(Of CoinLog3Row)
        
        Private columnLogSN As Global.System.Data.DataColumn
        
        Private columnLogTime As Global.System.Data.DataColumn
        
        Private columnCoin50 As Global.System.Data.DataColumn
        
        Private columnCoin10 As Global.System.Data.DataColumn
        
        Private columnCoin5 As Global.System.Data.DataColumn
        
        Private columnCoin1 As Global.System.Data.DataColumn
        
        Private columnTotalCoin As Global.System.Data.DataColumn
        
        Private columnRemoteIP As Global.System.Data.DataColumn
        
        Private columnOperName As Global.System.Data.DataColumn
        
        Private columnUserID As Global.System.Data.DataColumn
        
        Private columnCheckDone As Global.System.Data.DataColumn
        
        Private columnStationID As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "CoinLog3"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property LogSNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogSN
            End Get
        End Property
        
        Public ReadOnly Property LogTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogTime
            End Get
        End Property
        
        Public ReadOnly Property Coin50Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoin50
            End Get
        End Property
        
        Public ReadOnly Property Coin10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoin10
            End Get
        End Property
        
        Public ReadOnly Property Coin5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoin5
            End Get
        End Property
        
        Public ReadOnly Property Coin1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoin1
            End Get
        End Property
        
        Public ReadOnly Property TotalCoinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalCoin
            End Get
        End Property
        
        Public ReadOnly Property RemoteIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemoteIP
            End Get
        End Property
        
        Public ReadOnly Property OperNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOperName
            End Get
        End Property
        
        Public ReadOnly Property UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserID
            End Get
        End Property
        
        Public ReadOnly Property CheckDoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckDone
            End Get
        End Property
        
        Public ReadOnly Property StationIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStationID
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As CoinLog3Row
            Get
                Return CType(Me.Rows(index),CoinLog3Row)
            End Get
        End Property
        
        Public Overloads Sub AddCoinLog3Row(ByVal row As CoinLog3Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CoinLog3DataTable = CType(MyBase.Clone,CoinLog3DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CoinLog3DataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnLogSN = MyBase.Columns("LogSN")
            Me.columnLogTime = MyBase.Columns("LogTime")
            Me.columnCoin50 = MyBase.Columns("Coin50")
            Me.columnCoin10 = MyBase.Columns("Coin10")
            Me.columnCoin5 = MyBase.Columns("Coin5")
            Me.columnCoin1 = MyBase.Columns("Coin1")
            Me.columnTotalCoin = MyBase.Columns("TotalCoin")
            Me.columnRemoteIP = MyBase.Columns("RemoteIP")
            Me.columnOperName = MyBase.Columns("OperName")
            Me.columnUserID = MyBase.Columns("UserID")
            Me.columnCheckDone = MyBase.Columns("CheckDone")
            Me.columnStationID = MyBase.Columns("StationID")
        End Sub
        
        Private Sub InitClass()
            Me.columnLogSN = New Global.System.Data.DataColumn("LogSN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogSN)
            Me.columnLogTime = New Global.System.Data.DataColumn("LogTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogTime)
            Me.columnCoin50 = New Global.System.Data.DataColumn("Coin50", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoin50)
            Me.columnCoin10 = New Global.System.Data.DataColumn("Coin10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoin10)
            Me.columnCoin5 = New Global.System.Data.DataColumn("Coin5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoin5)
            Me.columnCoin1 = New Global.System.Data.DataColumn("Coin1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoin1)
            Me.columnTotalCoin = New Global.System.Data.DataColumn("TotalCoin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalCoin)
            Me.columnRemoteIP = New Global.System.Data.DataColumn("RemoteIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemoteIP)
            Me.columnOperName = New Global.System.Data.DataColumn("OperName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOperName)
            Me.columnUserID = New Global.System.Data.DataColumn("UserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            Me.columnCheckDone = New Global.System.Data.DataColumn("CheckDone", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckDone)
            Me.columnStationID = New Global.System.Data.DataColumn("StationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStationID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLogSN}, true))
            Me.columnLogSN.AutoIncrement = true
            Me.columnLogSN.AutoIncrementSeed = -1
            Me.columnLogSN.AutoIncrementStep = -1
            Me.columnLogSN.AllowDBNull = false
            Me.columnLogSN.ReadOnly = true
            Me.columnLogSN.Unique = true
        End Sub
        
        Public Function NewCoinLog3Row() As CoinLog3Row
            Return CType(Me.NewRow,CoinLog3Row)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CoinLog3Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CoinLog3Row)
        End Function
    End Class
    
    Partial Public Class CoinLog31DataTable
        Inherits Global.System.Data.TypedTableBase(Of CoinLog31Row)
        
        Private columnLogSN As Global.System.Data.DataColumn
        
        Private columnLogTime As Global.System.Data.DataColumn
        
        Private columnRemoteIP As Global.System.Data.DataColumn
        
        Private columnOperName As Global.System.Data.DataColumn
        
        Private columnUserID As Global.System.Data.DataColumn
        
        Private columnCheckDone As Global.System.Data.DataColumn
        
        Private columnCoin50 As Global.System.Data.DataColumn
        
        Private columnCoin10 As Global.System.Data.DataColumn
        
        Private columnCoin5 As Global.System.Data.DataColumn
        
        Private columnCoin1 As Global.System.Data.DataColumn
        
        Private columnTotalCoin As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "CoinLog31"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property LogSNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogSN
            End Get
        End Property
        
        Public ReadOnly Property LogTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogTime
            End Get
        End Property
        
        Public ReadOnly Property RemoteIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemoteIP
            End Get
        End Property
        
        Public ReadOnly Property OperNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOperName
            End Get
        End Property
        
        Public ReadOnly Property UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserID
            End Get
        End Property
        
        Public ReadOnly Property CheckDoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckDone
            End Get
        End Property
        
        Public ReadOnly Property Coin50Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoin50
            End Get
        End Property
        
        Public ReadOnly Property Coin10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoin10
            End Get
        End Property
        
        Public ReadOnly Property Coin5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoin5
            End Get
        End Property
        
        Public ReadOnly Property Coin1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoin1
            End Get
        End Property
        
        Public ReadOnly Property TotalCoinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalCoin
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As CoinLog31Row
            Get
                Return CType(Me.Rows(index),CoinLog31Row)
            End Get
        End Property
        
        Public Overloads Sub AddCoinLog31Row(ByVal row As CoinLog31Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CoinLog31DataTable = CType(MyBase.Clone,CoinLog31DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CoinLog31DataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnLogSN = MyBase.Columns("LogSN")
            Me.columnLogTime = MyBase.Columns("LogTime")
            Me.columnRemoteIP = MyBase.Columns("RemoteIP")
            Me.columnOperName = MyBase.Columns("OperName")
            Me.columnUserID = MyBase.Columns("UserID")
            Me.columnCheckDone = MyBase.Columns("CheckDone")
            Me.columnCoin50 = MyBase.Columns("Coin50")
            Me.columnCoin10 = MyBase.Columns("Coin10")
            Me.columnCoin5 = MyBase.Columns("Coin5")
            Me.columnCoin1 = MyBase.Columns("Coin1")
            Me.columnTotalCoin = MyBase.Columns("TotalCoin")
        End Sub
        
        Private Sub InitClass()
            Me.columnLogSN = New Global.System.Data.DataColumn("LogSN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogSN)
            Me.columnLogTime = New Global.System.Data.DataColumn("LogTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogTime)
            Me.columnRemoteIP = New Global.System.Data.DataColumn("RemoteIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemoteIP)
            Me.columnOperName = New Global.System.Data.DataColumn("OperName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOperName)
            Me.columnUserID = New Global.System.Data.DataColumn("UserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            Me.columnCheckDone = New Global.System.Data.DataColumn("CheckDone", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckDone)
            Me.columnCoin50 = New Global.System.Data.DataColumn("Coin50", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoin50)
            Me.columnCoin10 = New Global.System.Data.DataColumn("Coin10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoin10)
            Me.columnCoin5 = New Global.System.Data.DataColumn("Coin5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoin5)
            Me.columnCoin1 = New Global.System.Data.DataColumn("Coin1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoin1)
            Me.columnTotalCoin = New Global.System.Data.DataColumn("TotalCoin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalCoin)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLogSN}, true))
            Me.columnLogSN.AutoIncrement = true
            Me.columnLogSN.AutoIncrementSeed = -1
            Me.columnLogSN.AutoIncrementStep = -1
            Me.columnLogSN.AllowDBNull = false
            Me.columnLogSN.ReadOnly = true
            Me.columnLogSN.Unique = true
        End Sub
        
        Public Function NewCoinLog31Row() As CoinLog31Row
            Return CType(Me.NewRow,CoinLog31Row)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CoinLog31Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CoinLog31Row)
        End Function
    End Class
    
    Partial Public Class DayMoneyDataTable
        Inherits Global.System.Data.TypedTableBase(Of DayMoneyRow)
        
        Private columnWeekDayValue As Global.System.Data.DataColumn
        
        Private columnDayM As Global.System.Data.DataColumn
        
        Private columnH00 As Global.System.Data.DataColumn
        
        Private columnH01 As Global.System.Data.DataColumn
        
        Private columnH02 As Global.System.Data.DataColumn
        
        Private columnH03 As Global.System.Data.DataColumn
        
        Private columnH04 As Global.System.Data.DataColumn
        
        Private columnH05 As Global.System.Data.DataColumn
        
        Private columnH06 As Global.System.Data.DataColumn
        
        Private columnH07 As Global.System.Data.DataColumn
        
        Private columnH08 As Global.System.Data.DataColumn
        
        Private columnH09 As Global.System.Data.DataColumn
        
        Private columnH10 As Global.System.Data.DataColumn
        
        Private columnH11 As Global.System.Data.DataColumn
        
        Private columnH12 As Global.System.Data.DataColumn
        
        Private columnH13 As Global.System.Data.DataColumn
        
        Private columnH14 As Global.System.Data.DataColumn
        
        Private columnH15 As Global.System.Data.DataColumn
        
        Private columnH16 As Global.System.Data.DataColumn
        
        Private columnH17 As Global.System.Data.DataColumn
        
        Private columnH18 As Global.System.Data.DataColumn
        
        Private columnH19 As Global.System.Data.DataColumn
        
        Private columnH20 As Global.System.Data.DataColumn
        
        Private columnH21 As Global.System.Data.DataColumn
        
        Private columnH22 As Global.System.Data.DataColumn
        
        Private columnH23 As Global.System.Data.DataColumn
        
        Private columnWeekDayName As Global.System.Data.DataColumn
        
        Private columnFirstHorse As Global.System.Data.DataColumn
        
        Private columnLimitMoney As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "DayMoney"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property WeekDayValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeekDayValue
            End Get
        End Property
        
        Public ReadOnly Property DayMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDayM
            End Get
        End Property
        
        Public ReadOnly Property H00Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH00
            End Get
        End Property
        
        Public ReadOnly Property H01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH01
            End Get
        End Property
        
        Public ReadOnly Property H02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH02
            End Get
        End Property
        
        Public ReadOnly Property H03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH03
            End Get
        End Property
        
        Public ReadOnly Property H04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH04
            End Get
        End Property
        
        Public ReadOnly Property H05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH05
            End Get
        End Property
        
        Public ReadOnly Property H06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH06
            End Get
        End Property
        
        Public ReadOnly Property H07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH07
            End Get
        End Property
        
        Public ReadOnly Property H08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH08
            End Get
        End Property
        
        Public ReadOnly Property H09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH09
            End Get
        End Property
        
        Public ReadOnly Property H10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH10
            End Get
        End Property
        
        Public ReadOnly Property H11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH11
            End Get
        End Property
        
        Public ReadOnly Property H12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH12
            End Get
        End Property
        
        Public ReadOnly Property H13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH13
            End Get
        End Property
        
        Public ReadOnly Property H14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH14
            End Get
        End Property
        
        Public ReadOnly Property H15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH15
            End Get
        End Property
        
        Public ReadOnly Property H16Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH16
            End Get
        End Property
        
        Public ReadOnly Property H17Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH17
            End Get
        End Property
        
        Public ReadOnly Property H18Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH18
            End Get
        End Property
        
        Public ReadOnly Property H19Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH19
            End Get
        End Property
        
        Public ReadOnly Property H20Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH20
            End Get
        End Property
        
        Public ReadOnly Property H21Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH21
            End Get
        End Property
        
        Public ReadOnly Property H22Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH22
            End Get
        End Property
        
        Public ReadOnly Property H23Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnH23
            End Get
        End Property
        
        Public ReadOnly Property WeekDayNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeekDayName
            End Get
        End Property
        
        Public ReadOnly Property FirstHorseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirstHorse
            End Get
        End Property
        
        Public ReadOnly Property LimitMoneyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLimitMoney
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As DayMoneyRow
            Get
                Return CType(Me.Rows(index),DayMoneyRow)
            End Get
        End Property
        
        Public Overloads Sub AddDayMoneyRow(ByVal row As DayMoneyRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DayMoneyDataTable = CType(MyBase.Clone,DayMoneyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DayMoneyDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnWeekDayValue = MyBase.Columns("WeekDayValue")
            Me.columnDayM = MyBase.Columns("DayM")
            Me.columnH00 = MyBase.Columns("H00")
            Me.columnH01 = MyBase.Columns("H01")
            Me.columnH02 = MyBase.Columns("H02")
            Me.columnH03 = MyBase.Columns("H03")
            Me.columnH04 = MyBase.Columns("H04")
            Me.columnH05 = MyBase.Columns("H05")
            Me.columnH06 = MyBase.Columns("H06")
            Me.columnH07 = MyBase.Columns("H07")
            Me.columnH08 = MyBase.Columns("H08")
            Me.columnH09 = MyBase.Columns("H09")
            Me.columnH10 = MyBase.Columns("H10")
            Me.columnH11 = MyBase.Columns("H11")
            Me.columnH12 = MyBase.Columns("H12")
            Me.columnH13 = MyBase.Columns("H13")
            Me.columnH14 = MyBase.Columns("H14")
            Me.columnH15 = MyBase.Columns("H15")
            Me.columnH16 = MyBase.Columns("H16")
            Me.columnH17 = MyBase.Columns("H17")
            Me.columnH18 = MyBase.Columns("H18")
            Me.columnH19 = MyBase.Columns("H19")
            Me.columnH20 = MyBase.Columns("H20")
            Me.columnH21 = MyBase.Columns("H21")
            Me.columnH22 = MyBase.Columns("H22")
            Me.columnH23 = MyBase.Columns("H23")
            Me.columnWeekDayName = MyBase.Columns("WeekDayName")
            Me.columnFirstHorse = MyBase.Columns("FirstHorse")
            Me.columnLimitMoney = MyBase.Columns("LimitMoney")
        End Sub
        
        Private Sub InitClass()
            Me.columnWeekDayValue = New Global.System.Data.DataColumn("WeekDayValue", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeekDayValue)
            Me.columnDayM = New Global.System.Data.DataColumn("DayM", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDayM)
            Me.columnH00 = New Global.System.Data.DataColumn("H00", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH00)
            Me.columnH01 = New Global.System.Data.DataColumn("H01", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH01)
            Me.columnH02 = New Global.System.Data.DataColumn("H02", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH02)
            Me.columnH03 = New Global.System.Data.DataColumn("H03", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH03)
            Me.columnH04 = New Global.System.Data.DataColumn("H04", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH04)
            Me.columnH05 = New Global.System.Data.DataColumn("H05", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH05)
            Me.columnH06 = New Global.System.Data.DataColumn("H06", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH06)
            Me.columnH07 = New Global.System.Data.DataColumn("H07", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH07)
            Me.columnH08 = New Global.System.Data.DataColumn("H08", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH08)
            Me.columnH09 = New Global.System.Data.DataColumn("H09", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH09)
            Me.columnH10 = New Global.System.Data.DataColumn("H10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH10)
            Me.columnH11 = New Global.System.Data.DataColumn("H11", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH11)
            Me.columnH12 = New Global.System.Data.DataColumn("H12", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH12)
            Me.columnH13 = New Global.System.Data.DataColumn("H13", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH13)
            Me.columnH14 = New Global.System.Data.DataColumn("H14", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH14)
            Me.columnH15 = New Global.System.Data.DataColumn("H15", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH15)
            Me.columnH16 = New Global.System.Data.DataColumn("H16", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH16)
            Me.columnH17 = New Global.System.Data.DataColumn("H17", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH17)
            Me.columnH18 = New Global.System.Data.DataColumn("H18", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH18)
            Me.columnH19 = New Global.System.Data.DataColumn("H19", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH19)
            Me.columnH20 = New Global.System.Data.DataColumn("H20", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH20)
            Me.columnH21 = New Global.System.Data.DataColumn("H21", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH21)
            Me.columnH22 = New Global.System.Data.DataColumn("H22", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH22)
            Me.columnH23 = New Global.System.Data.DataColumn("H23", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH23)
            Me.columnWeekDayName = New Global.System.Data.DataColumn("WeekDayName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeekDayName)
            Me.columnFirstHorse = New Global.System.Data.DataColumn("FirstHorse", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstHorse)
            Me.columnLimitMoney = New Global.System.Data.DataColumn("LimitMoney", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLimitMoney)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnWeekDayValue}, true))
            Me.columnWeekDayValue.AllowDBNull = false
            Me.columnWeekDayValue.Unique = true
        End Sub
        
        Public Function NewDayMoneyRow() As DayMoneyRow
            Return CType(Me.NewRow,DayMoneyRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DayMoneyRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DayMoneyRow)
        End Function
    End Class
    
    Partial Public Class DisCountLogDataTable
        Inherits Global.System.Data.TypedTableBase(Of DisCountLogRow)
        
        Private columnLogSN As Global.System.Data.DataColumn
        
        Private columnLogTime As Global.System.Data.DataColumn
        
        Private columnUserID As Global.System.Data.DataColumn
        
        Private columnLogInTime As Global.System.Data.DataColumn
        
        Private columnCardSN As Global.System.Data.DataColumn
        
        Private columnDisCountHour As Global.System.Data.DataColumn
        
        Private columnCustomerCode As Global.System.Data.DataColumn
        
        Private columnCheckDone As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "DisCountLog"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property LogSNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogSN
            End Get
        End Property
        
        Public ReadOnly Property LogTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogTime
            End Get
        End Property
        
        Public ReadOnly Property UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserID
            End Get
        End Property
        
        Public ReadOnly Property LogInTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogInTime
            End Get
        End Property
        
        Public ReadOnly Property CardSNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCardSN
            End Get
        End Property
        
        Public ReadOnly Property DisCountHourColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisCountHour
            End Get
        End Property
        
        Public ReadOnly Property CustomerCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustomerCode
            End Get
        End Property
        
        Public ReadOnly Property CheckDoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckDone
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As DisCountLogRow
            Get
                Return CType(Me.Rows(index),DisCountLogRow)
            End Get
        End Property
        
        Public Overloads Sub AddDisCountLogRow(ByVal row As DisCountLogRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DisCountLogDataTable = CType(MyBase.Clone,DisCountLogDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DisCountLogDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnLogSN = MyBase.Columns("LogSN")
            Me.columnLogTime = MyBase.Columns("LogTime")
            Me.columnUserID = MyBase.Columns("UserID")
            Me.columnLogInTime = MyBase.Columns("LogInTime")
            Me.columnCardSN = MyBase.Columns("CardSN")
            Me.columnDisCountHour = MyBase.Columns("DisCountHour")
            Me.columnCustomerCode = MyBase.Columns("CustomerCode")
            Me.columnCheckDone = MyBase.Columns("CheckDone")
        End Sub
        
        Private Sub InitClass()
            Me.columnLogSN = New Global.System.Data.DataColumn("LogSN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogSN)
            Me.columnLogTime = New Global.System.Data.DataColumn("LogTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogTime)
            Me.columnUserID = New Global.System.Data.DataColumn("UserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            Me.columnLogInTime = New Global.System.Data.DataColumn("LogInTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogInTime)
            Me.columnCardSN = New Global.System.Data.DataColumn("CardSN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCardSN)
            Me.columnDisCountHour = New Global.System.Data.DataColumn("DisCountHour", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisCountHour)
            Me.columnCustomerCode = New Global.System.Data.DataColumn("CustomerCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerCode)
            Me.columnCheckDone = New Global.System.Data.DataColumn("CheckDone", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckDone)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLogSN}, true))
            Me.columnLogSN.AutoIncrement = true
            Me.columnLogSN.AutoIncrementSeed = -1
            Me.columnLogSN.AutoIncrementStep = -1
            Me.columnLogSN.AllowDBNull = false
            Me.columnLogSN.ReadOnly = true
            Me.columnLogSN.Unique = true
        End Sub
        
        Public Function NewDisCountLogRow() As DisCountLogRow
            Return CType(Me.NewRow,DisCountLogRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DisCountLogRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DisCountLogRow)
        End Function
    End Class
    
    Partial Public Class EIDiscount_StoreDataTable
        Inherits Global.System.Data.TypedTableBase(Of EIDiscount_StoreRow)
        
        Private columnLogSN As Global.System.Data.DataColumn
        
        Private columnStoreID As Global.System.Data.DataColumn
        
        Private columnStoreName As Global.System.Data.DataColumn
        
        Private columnTelephone As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "EIDiscount_Store"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property LogSNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogSN
            End Get
        End Property
        
        Public ReadOnly Property StoreIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStoreID
            End Get
        End Property
        
        Public ReadOnly Property StoreNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStoreName
            End Get
        End Property
        
        Public ReadOnly Property TelephoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelephone
            End Get
        End Property
        
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As EIDiscount_StoreRow
            Get
                Return CType(Me.Rows(index),EIDiscount_StoreRow)
            End Get
        End Property
        
        Public Overloads Sub AddEIDiscount_StoreRow(ByVal row As EIDiscount_StoreRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EIDiscount_StoreDataTable = CType(MyBase.Clone,EIDiscount_StoreDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EIDiscount_StoreDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnLogSN = MyBase.Columns("LogSN")
            Me.columnStoreID = MyBase.Columns("StoreID")
            Me.columnStoreName = MyBase.Columns("StoreName")
            Me.columnTelephone = MyBase.Columns("Telephone")
            Me.columnDescription = MyBase.Columns("Description")
        End Sub
        
        Private Sub InitClass()
            Me.columnLogSN = New Global.System.Data.DataColumn("LogSN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogSN)
            Me.columnStoreID = New Global.System.Data.DataColumn("StoreID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStoreID)
            Me.columnStoreName = New Global.System.Data.DataColumn("StoreName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStoreName)
            Me.columnTelephone = New Global.System.Data.DataColumn("Telephone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelephone)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLogSN}, true))
            Me.columnLogSN.AutoIncrement = true
            Me.columnLogSN.AutoIncrementSeed = -1
            Me.columnLogSN.AutoIncrementStep = -1
            Me.columnLogSN.AllowDBNull = false
            Me.columnLogSN.ReadOnly = true
            Me.columnLogSN.Unique = true
            Me.columnStoreID.AllowDBNull = false
        End Sub
        
        Public Function NewEIDiscount_StoreRow() As EIDiscount_StoreRow
            Return CType(Me.NewRow,EIDiscount_StoreRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EIDiscount_StoreRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EIDiscount_StoreRow)
        End Function
    End Class
    
    Partial Public Class EInvoice_ErrLogDataTable
        Inherits Global.System.Data.TypedTableBase(Of EInvoice_ErrLogRow)
        
        Private columnLogSN As Global.System.Data.DataColumn
        
        Private columnLogTime As Global.System.Data.DataColumn
        
        Private columnMachineID As Global.System.Data.DataColumn
        
        Private columnUID As Global.System.Data.DataColumn
        
        Private columnInvoiceMoney As Global.System.Data.DataColumn
        
        Private columnDataString As Global.System.Data.DataColumn
        
        Private columnRePrintFlag As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "EInvoice_ErrLog"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property LogSNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogSN
            End Get
        End Property
        
        Public ReadOnly Property LogTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogTime
            End Get
        End Property
        
        Public ReadOnly Property MachineIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMachineID
            End Get
        End Property
        
        Public ReadOnly Property UIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUID
            End Get
        End Property
        
        Public ReadOnly Property InvoiceMoneyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoiceMoney
            End Get
        End Property
        
        Public ReadOnly Property DataStringColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataString
            End Get
        End Property
        
        Public ReadOnly Property RePrintFlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRePrintFlag
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As EInvoice_ErrLogRow
            Get
                Return CType(Me.Rows(index),EInvoice_ErrLogRow)
            End Get
        End Property
        
        Public Overloads Sub AddEInvoice_ErrLogRow(ByVal row As EInvoice_ErrLogRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EInvoice_ErrLogDataTable = CType(MyBase.Clone,EInvoice_ErrLogDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EInvoice_ErrLogDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnLogSN = MyBase.Columns("LogSN")
            Me.columnLogTime = MyBase.Columns("LogTime")
            Me.columnMachineID = MyBase.Columns("MachineID")
            Me.columnUID = MyBase.Columns("UID")
            Me.columnInvoiceMoney = MyBase.Columns("InvoiceMoney")
            Me.columnDataString = MyBase.Columns("DataString")
            Me.columnRePrintFlag = MyBase.Columns("RePrintFlag")
        End Sub
        
        Private Sub InitClass()
            Me.columnLogSN = New Global.System.Data.DataColumn("LogSN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogSN)
            Me.columnLogTime = New Global.System.Data.DataColumn("LogTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogTime)
            Me.columnMachineID = New Global.System.Data.DataColumn("MachineID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMachineID)
            Me.columnUID = New Global.System.Data.DataColumn("UID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUID)
            Me.columnInvoiceMoney = New Global.System.Data.DataColumn("InvoiceMoney", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceMoney)
            Me.columnDataString = New Global.System.Data.DataColumn("DataString", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataString)
            Me.columnRePrintFlag = New Global.System.Data.DataColumn("RePrintFlag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRePrintFlag)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLogSN}, true))
            Me.columnLogSN.AutoIncrement = true
            Me.columnLogSN.AutoIncrementSeed = -1
            Me.columnLogSN.AutoIncrementStep = -1
            Me.columnLogSN.AllowDBNull = false
            Me.columnLogSN.ReadOnly = true
            Me.columnLogSN.Unique = true
            Me.columnLogTime.AllowDBNull = false
            Me.columnMachineID.AllowDBNull = false
            Me.columnUID.AllowDBNull = false
            Me.columnInvoiceMoney.AllowDBNull = false
            Me.columnDataString.AllowDBNull = false
            Me.columnRePrintFlag.AllowDBNull = false
        End Sub
        
        Public Function NewEInvoice_ErrLogRow() As EInvoice_ErrLogRow
            Return CType(Me.NewRow,EInvoice_ErrLogRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EInvoice_ErrLogRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EInvoice_ErrLogRow)
        End Function
    End Class
    
    Partial Public Class EInvoiceInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of EInvoiceInfoRow)
        
        Private columnParkID As Global.System.Data.DataColumn
        
        Private columnMonthMark As Global.System.Data.DataColumn
        
        Private columnIssueMark As Global.System.Data.DataColumn
        
        Private columnEI_SN_Start As Global.System.Data.DataColumn
        
        Private columnEI_SN_End As Global.System.Data.DataColumn
        
        Private columnEI_SN_Count As Global.System.Data.DataColumn
        
        Private columnIsDisable As Global.System.Data.DataColumn
        
        Private columnReserve1 As Global.System.Data.DataColumn
        
        Private columnReserve2 As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "EInvoiceInfo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property ParkIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParkID
            End Get
        End Property
        
        Public ReadOnly Property MonthMarkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMonthMark
            End Get
        End Property
        
        Public ReadOnly Property IssueMarkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIssueMark
            End Get
        End Property
        
        Public ReadOnly Property EI_SN_StartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEI_SN_Start
            End Get
        End Property
        
        Public ReadOnly Property EI_SN_EndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEI_SN_End
            End Get
        End Property
        
        Public ReadOnly Property EI_SN_CountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEI_SN_Count
            End Get
        End Property
        
        Public ReadOnly Property IsDisableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsDisable
            End Get
        End Property
        
        Public ReadOnly Property Reserve1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnReserve1
            End Get
        End Property
        
        Public ReadOnly Property Reserve2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnReserve2
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As EInvoiceInfoRow
            Get
                Return CType(Me.Rows(index),EInvoiceInfoRow)
            End Get
        End Property
        
        Public Overloads Sub AddEInvoiceInfoRow(ByVal row As EInvoiceInfoRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EInvoiceInfoDataTable = CType(MyBase.Clone,EInvoiceInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EInvoiceInfoDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnParkID = MyBase.Columns("ParkID")
            Me.columnMonthMark = MyBase.Columns("MonthMark")
            Me.columnIssueMark = MyBase.Columns("IssueMark")
            Me.columnEI_SN_Start = MyBase.Columns("EI_SN_Start")
            Me.columnEI_SN_End = MyBase.Columns("EI_SN_End")
            Me.columnEI_SN_Count = MyBase.Columns("EI_SN_Count")
            Me.columnIsDisable = MyBase.Columns("IsDisable")
            Me.columnReserve1 = MyBase.Columns("Reserve1")
            Me.columnReserve2 = MyBase.Columns("Reserve2")
        End Sub
        
        Private Sub InitClass()
            Me.columnParkID = New Global.System.Data.DataColumn("ParkID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParkID)
            Me.columnMonthMark = New Global.System.Data.DataColumn("MonthMark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonthMark)
            Me.columnIssueMark = New Global.System.Data.DataColumn("IssueMark", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIssueMark)
            Me.columnEI_SN_Start = New Global.System.Data.DataColumn("EI_SN_Start", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEI_SN_Start)
            Me.columnEI_SN_End = New Global.System.Data.DataColumn("EI_SN_End", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEI_SN_End)
            Me.columnEI_SN_Count = New Global.System.Data.DataColumn("EI_SN_Count", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEI_SN_Count)
            Me.columnIsDisable = New Global.System.Data.DataColumn("IsDisable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsDisable)
            Me.columnReserve1 = New Global.System.Data.DataColumn("Reserve1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReserve1)
            Me.columnReserve2 = New Global.System.Data.DataColumn("Reserve2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReserve2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMonthMark, Me.columnIssueMark}, true))
            Me.columnParkID.AllowDBNull = false
            Me.columnMonthMark.AllowDBNull = false
            Me.columnIssueMark.AllowDBNull = false
            Me.columnEI_SN_Start.AllowDBNull = false
            Me.columnEI_SN_End.AllowDBNull = false
            Me.columnEI_SN_Count.AllowDBNull = false
            Me.columnIsDisable.AllowDBNull = false
            Me.columnReserve1.AllowDBNull = false
            Me.columnReserve2.AllowDBNull = false
        End Sub
        
        Public Function NewEInvoiceInfoRow() As EInvoiceInfoRow
            Return CType(Me.NewRow,EInvoiceInfoRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EInvoiceInfoRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EInvoiceInfoRow)
        End Function
    End Class
    
    Partial Public Class EInvoiceInfo1DataTable
        Inherits Global.System.Data.TypedTableBase(Of EInvoiceInfo1Row)
        
        Private columnParkID As Global.System.Data.DataColumn
        
        Private columnMonthMark As Global.System.Data.DataColumn
        
        Private columnIssueMark As Global.System.Data.DataColumn
        
        Private columnEI_SN_Start As Global.System.Data.DataColumn
        
        Private columnEI_SN_End As Global.System.Data.DataColumn
        
        Private columnEI_SN_Count As Global.System.Data.DataColumn
        
        Private columnIsDisable As Global.System.Data.DataColumn
        
        Private columnReserve1 As Global.System.Data.DataColumn
        
        Private columnReserve2 As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "EInvoiceInfo1"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property ParkIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParkID
            End Get
        End Property
        
        Public ReadOnly Property MonthMarkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMonthMark
            End Get
        End Property
        
        Public ReadOnly Property IssueMarkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIssueMark
            End Get
        End Property
        
        Public ReadOnly Property EI_SN_StartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEI_SN_Start
            End Get
        End Property
        
        Public ReadOnly Property EI_SN_EndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEI_SN_End
            End Get
        End Property
        
        Public ReadOnly Property EI_SN_CountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEI_SN_Count
            End Get
        End Property
        
        Public ReadOnly Property IsDisableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsDisable
            End Get
        End Property
        
        Public ReadOnly Property Reserve1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnReserve1
            End Get
        End Property
        
        Public ReadOnly Property Reserve2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnReserve2
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As EInvoiceInfo1Row
            Get
                Return CType(Me.Rows(index),EInvoiceInfo1Row)
            End Get
        End Property
        
        Public Overloads Sub AddEInvoiceInfo1Row(ByVal row As EInvoiceInfo1Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EInvoiceInfo1DataTable = CType(MyBase.Clone,EInvoiceInfo1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EInvoiceInfo1DataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnParkID = MyBase.Columns("ParkID")
            Me.columnMonthMark = MyBase.Columns("MonthMark")
            Me.columnIssueMark = MyBase.Columns("IssueMark")
            Me.columnEI_SN_Start = MyBase.Columns("EI_SN_Start")
            Me.columnEI_SN_End = MyBase.Columns("EI_SN_End")
            Me.columnEI_SN_Count = MyBase.Columns("EI_SN_Count")
            Me.columnIsDisable = MyBase.Columns("IsDisable")
            Me.columnReserve1 = MyBase.Columns("Reserve1")
            Me.columnReserve2 = MyBase.Columns("Reserve2")
        End Sub
        
        Private Sub InitClass()
            Me.columnParkID = New Global.System.Data.DataColumn("ParkID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParkID)
            Me.columnMonthMark = New Global.System.Data.DataColumn("MonthMark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonthMark)
            Me.columnIssueMark = New Global.System.Data.DataColumn("IssueMark", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIssueMark)
            Me.columnEI_SN_Start = New Global.System.Data.DataColumn("EI_SN_Start", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEI_SN_Start)
            Me.columnEI_SN_End = New Global.System.Data.DataColumn("EI_SN_End", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEI_SN_End)
            Me.columnEI_SN_Count = New Global.System.Data.DataColumn("EI_SN_Count", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEI_SN_Count)
            Me.columnIsDisable = New Global.System.Data.DataColumn("IsDisable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsDisable)
            Me.columnReserve1 = New Global.System.Data.DataColumn("Reserve1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReserve1)
            Me.columnReserve2 = New Global.System.Data.DataColumn("Reserve2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReserve2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMonthMark, Me.columnIssueMark}, true))
            Me.columnParkID.AllowDBNull = false
            Me.columnMonthMark.AllowDBNull = false
            Me.columnIssueMark.AllowDBNull = false
            Me.columnEI_SN_Start.AllowDBNull = false
            Me.columnEI_SN_End.AllowDBNull = false
            Me.columnEI_SN_Count.AllowDBNull = false
            Me.columnIsDisable.AllowDBNull = false
            Me.columnReserve1.AllowDBNull = false
            Me.columnReserve2.AllowDBNull = false
        End Sub
        
        Public Function NewEInvoiceInfo1Row() As EInvoiceInfo1Row
            Return CType(Me.NewRow,EInvoiceInfo1Row)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EInvoiceInfo1Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EInvoiceInfo1Row)
        End Function
    End Class
    
    Partial Public Class MemberPayLogDataTable
        Inherits Global.System.Data.TypedTableBase(Of MemberPayLogRow)
        
        Private columnLogSN As Global.System.Data.DataColumn
        
        Private columnUserID As Global.System.Data.DataColumn
        
        Private columnLogTime As Global.System.Data.DataColumn
        
        Private columnCash As Global.System.Data.DataColumn
        
        Private columnIPass As Global.System.Data.DataColumn
        
        Private columnMoney As Global.System.Data.DataColumn
        
        Private columnRemark As Global.System.Data.DataColumn
        
        Private columnTransferDone As Global.System.Data.DataColumn
        
        Private columnCheckDone As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "MemberPayLog"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property LogSNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogSN
            End Get
        End Property
        
        Public ReadOnly Property UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserID
            End Get
        End Property
        
        Public ReadOnly Property LogTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogTime
            End Get
        End Property
        
        Public ReadOnly Property CashColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCash
            End Get
        End Property
        
        Public ReadOnly Property IPassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIPass
            End Get
        End Property
        
        Public ReadOnly Property MoneyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoney
            End Get
        End Property
        
        Public ReadOnly Property RemarkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRemark
            End Get
        End Property
        
        Public ReadOnly Property TransferDoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransferDone
            End Get
        End Property
        
        Public ReadOnly Property CheckDoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckDone
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As MemberPayLogRow
            Get
                Return CType(Me.Rows(index),MemberPayLogRow)
            End Get
        End Property
        
        Public Overloads Sub AddMemberPayLogRow(ByVal row As MemberPayLogRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MemberPayLogDataTable = CType(MyBase.Clone,MemberPayLogDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MemberPayLogDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnLogSN = MyBase.Columns("LogSN")
            Me.columnUserID = MyBase.Columns("UserID")
            Me.columnLogTime = MyBase.Columns("LogTime")
            Me.columnCash = MyBase.Columns("Cash")
            Me.columnIPass = MyBase.Columns("IPass")
            Me.columnMoney = MyBase.Columns("Money")
            Me.columnRemark = MyBase.Columns("Remark")
            Me.columnTransferDone = MyBase.Columns("TransferDone")
            Me.columnCheckDone = MyBase.Columns("CheckDone")
        End Sub
        
        Private Sub InitClass()
            Me.columnLogSN = New Global.System.Data.DataColumn("LogSN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogSN)
            Me.columnUserID = New Global.System.Data.DataColumn("UserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            Me.columnLogTime = New Global.System.Data.DataColumn("LogTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogTime)
            Me.columnCash = New Global.System.Data.DataColumn("Cash", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCash)
            Me.columnIPass = New Global.System.Data.DataColumn("IPass", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIPass)
            Me.columnMoney = New Global.System.Data.DataColumn("Money", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoney)
            Me.columnRemark = New Global.System.Data.DataColumn("Remark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemark)
            Me.columnTransferDone = New Global.System.Data.DataColumn("TransferDone", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransferDone)
            Me.columnCheckDone = New Global.System.Data.DataColumn("CheckDone", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckDone)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLogSN}, true))
            Me.columnLogSN.AutoIncrement = true
            Me.columnLogSN.AutoIncrementSeed = -1
            Me.columnLogSN.AutoIncrementStep = -1
            Me.columnLogSN.AllowDBNull = false
            Me.columnLogSN.ReadOnly = true
            Me.columnLogSN.Unique = true
        End Sub
        
        Public Function NewMemberPayLogRow() As MemberPayLogRow
            Return CType(Me.NewRow,MemberPayLogRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MemberPayLogRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MemberPayLogRow)
        End Function
    End Class
    
    Partial Public Class ParkInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of ParkInfoRow)
        
        Private columnParkID As Global.System.Data.DataColumn
        
        Private columnParkName As Global.System.Data.DataColumn
        
        Private columnOwnerName As Global.System.Data.DataColumn
        
        Private columnAreaName As Global.System.Data.DataColumn
        
        Private columnLat As Global.System.Data.DataColumn
        
        Private columnLng As Global.System.Data.DataColumn
        
        Private columnLocation As Global.System.Data.DataColumn
        
        Private columnTelephone As Global.System.Data.DataColumn
        
        Private columnBusinessHours As Global.System.Data.DataColumn
        
        Private columnChargeWay As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "ParkInfo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property ParkIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParkID
            End Get
        End Property
        
        Public ReadOnly Property ParkNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParkName
            End Get
        End Property
        
        Public ReadOnly Property OwnerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerName
            End Get
        End Property
        
        Public ReadOnly Property AreaNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAreaName
            End Get
        End Property
        
        Public ReadOnly Property LatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLat
            End Get
        End Property
        
        Public ReadOnly Property LngColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLng
            End Get
        End Property
        
        Public ReadOnly Property LocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLocation
            End Get
        End Property
        
        Public ReadOnly Property TelephoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelephone
            End Get
        End Property
        
        Public ReadOnly Property BusinessHoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBusinessHours
            End Get
        End Property
        
        Public ReadOnly Property ChargeWayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChargeWay
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As ParkInfoRow
            Get
                Return CType(Me.Rows(index),ParkInfoRow)
            End Get
        End Property
        
        Public Overloads Sub AddParkInfoRow(ByVal row As ParkInfoRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ParkInfoDataTable = CType(MyBase.Clone,ParkInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ParkInfoDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnParkID = MyBase.Columns("ParkID")
            Me.columnParkName = MyBase.Columns("ParkName")
            Me.columnOwnerName = MyBase.Columns("OwnerName")
            Me.columnAreaName = MyBase.Columns("AreaName")
            Me.columnLat = MyBase.Columns("Lat")
            Me.columnLng = MyBase.Columns("Lng")
            Me.columnLocation = MyBase.Columns("Location")
            Me.columnTelephone = MyBase.Columns("Telephone")
            Me.columnBusinessHours = MyBase.Columns("BusinessHours")
            Me.columnChargeWay = MyBase.Columns("ChargeWay")
        End Sub
        
        Private Sub InitClass()
            Me.columnParkID = New Global.System.Data.DataColumn("ParkID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParkID)
            Me.columnParkName = New Global.System.Data.DataColumn("ParkName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParkName)
            Me.columnOwnerName = New Global.System.Data.DataColumn("OwnerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerName)
            Me.columnAreaName = New Global.System.Data.DataColumn("AreaName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAreaName)
            Me.columnLat = New Global.System.Data.DataColumn("Lat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLat)
            Me.columnLng = New Global.System.Data.DataColumn("Lng", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLng)
            Me.columnLocation = New Global.System.Data.DataColumn("Location", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocation)
            Me.columnTelephone = New Global.System.Data.DataColumn("Telephone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelephone)
            Me.columnBusinessHours = New Global.System.Data.DataColumn("BusinessHours", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBusinessHours)
            Me.columnChargeWay = New Global.System.Data.DataColumn("ChargeWay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChargeWay)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnParkID}, true))
            Me.columnParkID.AllowDBNull = false
            Me.columnParkID.Unique = true
            Me.columnParkName.AllowDBNull = false
            Me.columnOwnerName.AllowDBNull = false
            Me.columnAreaName.AllowDBNull = false
            Me.columnLat.AllowDBNull = false
            Me.columnLng.AllowDBNull = false
            Me.columnLocation.AllowDBNull = false
            Me.columnTelephone.AllowDBNull = false
            Me.columnBusinessHours.AllowDBNull = false
            Me.columnChargeWay.AllowDBNull = false
        End Sub
        
        Public Function NewParkInfoRow() As ParkInfoRow
            Return CType(Me.NewRow,ParkInfoRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ParkInfoRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ParkInfoRow)
        End Function
    End Class
    
    Partial Public Class PlateControlListDataTable
        Inherits Global.System.Data.TypedTableBase(Of PlateControlListRow)
        
        Private columnLogSN As Global.System.Data.DataColumn
        
        Private columnPlateNum As Global.System.Data.DataColumn
        
        Private columnControlMode As Global.System.Data.DataColumn
        
        Private columnUnitName As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "PlateControlList"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property LogSNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogSN
            End Get
        End Property
        
        Public ReadOnly Property PlateNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlateNum
            End Get
        End Property
        
        Public ReadOnly Property ControlModeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnControlMode
            End Get
        End Property
        
        Public ReadOnly Property UnitNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitName
            End Get
        End Property
        
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As PlateControlListRow
            Get
                Return CType(Me.Rows(index),PlateControlListRow)
            End Get
        End Property
        
        Public Overloads Sub AddPlateControlListRow(ByVal row As PlateControlListRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PlateControlListDataTable = CType(MyBase.Clone,PlateControlListDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PlateControlListDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnLogSN = MyBase.Columns("LogSN")
            Me.columnPlateNum = MyBase.Columns("PlateNum")
            Me.columnControlMode = MyBase.Columns("ControlMode")
            Me.columnUnitName = MyBase.Columns("UnitName")
            Me.columnDescription = MyBase.Columns("Description")
        End Sub
        
        Private Sub InitClass()
            Me.columnLogSN = New Global.System.Data.DataColumn("LogSN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogSN)
            Me.columnPlateNum = New Global.System.Data.DataColumn("PlateNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlateNum)
            Me.columnControlMode = New Global.System.Data.DataColumn("ControlMode", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnControlMode)
            Me.columnUnitName = New Global.System.Data.DataColumn("UnitName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitName)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLogSN}, true))
            Me.columnLogSN.AutoIncrement = true
            Me.columnLogSN.AutoIncrementSeed = -1
            Me.columnLogSN.AutoIncrementStep = -1
            Me.columnLogSN.AllowDBNull = false
            Me.columnLogSN.ReadOnly = true
            Me.columnLogSN.Unique = true
            Me.columnPlateNum.AllowDBNull = false
            Me.columnControlMode.AllowDBNull = false
            Me.columnControlMode.DefaultValue = CType(false,Boolean)
        End Sub
        
        Public Function NewPlateControlListRow() As PlateControlListRow
            Return CType(Me.NewRow,PlateControlListRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PlateControlListRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PlateControlListRow)
        End Function
    End Class
    
    Partial Public Class RemoteLogDataTable
        Inherits Global.System.Data.TypedTableBase(Of RemoteLogRow)
        
        Private columnLogSN As Global.System.Data.DataColumn
        
        Private columnCommTime As Global.System.Data.DataColumn
        
        Private columnUserIP As Global.System.Data.DataColumn
        
        Private columnUserName As Global.System.Data.DataColumn
        
        Private columnCommType As Global.System.Data.DataColumn
        
        Private columnCommValue1 As Global.System.Data.DataColumn
        
        Private columnCommValue2 As Global.System.Data.DataColumn
        
        Private columnCommValue3 As Global.System.Data.DataColumn
        
        Private columnCommValue4 As Global.System.Data.DataColumn
        
        Private columnCommValue5 As Global.System.Data.DataColumn
        
        Private columnCommValue6 As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "RemoteLog"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property LogSNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogSN
            End Get
        End Property
        
        Public ReadOnly Property CommTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommTime
            End Get
        End Property
        
        Public ReadOnly Property UserIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserIP
            End Get
        End Property
        
        Public ReadOnly Property UserNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserName
            End Get
        End Property
        
        Public ReadOnly Property CommTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommType
            End Get
        End Property
        
        Public ReadOnly Property CommValue1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommValue1
            End Get
        End Property
        
        Public ReadOnly Property CommValue2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommValue2
            End Get
        End Property
        
        Public ReadOnly Property CommValue3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommValue3
            End Get
        End Property
        
        Public ReadOnly Property CommValue4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommValue4
            End Get
        End Property
        
        Public ReadOnly Property CommValue5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommValue5
            End Get
        End Property
        
        Public ReadOnly Property CommValue6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommValue6
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As RemoteLogRow
            Get
                Return CType(Me.Rows(index),RemoteLogRow)
            End Get
        End Property
        
        Public Overloads Sub AddRemoteLogRow(ByVal row As RemoteLogRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RemoteLogDataTable = CType(MyBase.Clone,RemoteLogDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RemoteLogDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnLogSN = MyBase.Columns("LogSN")
            Me.columnCommTime = MyBase.Columns("CommTime")
            Me.columnUserIP = MyBase.Columns("UserIP")
            Me.columnUserName = MyBase.Columns("UserName")
            Me.columnCommType = MyBase.Columns("CommType")
            Me.columnCommValue1 = MyBase.Columns("CommValue1")
            Me.columnCommValue2 = MyBase.Columns("CommValue2")
            Me.columnCommValue3 = MyBase.Columns("CommValue3")
            Me.columnCommValue4 = MyBase.Columns("CommValue4")
            Me.columnCommValue5 = MyBase.Columns("CommValue5")
            Me.columnCommValue6 = MyBase.Columns("CommValue6")
        End Sub
        
        Private Sub InitClass()
            Me.columnLogSN = New Global.System.Data.DataColumn("LogSN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogSN)
            Me.columnCommTime = New Global.System.Data.DataColumn("CommTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommTime)
            Me.columnUserIP = New Global.System.Data.DataColumn("UserIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserIP)
            Me.columnUserName = New Global.System.Data.DataColumn("UserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserName)
            Me.columnCommType = New Global.System.Data.DataColumn("CommType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommType)
            Me.columnCommValue1 = New Global.System.Data.DataColumn("CommValue1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommValue1)
            Me.columnCommValue2 = New Global.System.Data.DataColumn("CommValue2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommValue2)
            Me.columnCommValue3 = New Global.System.Data.DataColumn("CommValue3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommValue3)
            Me.columnCommValue4 = New Global.System.Data.DataColumn("CommValue4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommValue4)
            Me.columnCommValue5 = New Global.System.Data.DataColumn("CommValue5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommValue5)
            Me.columnCommValue6 = New Global.System.Data.DataColumn("CommValue6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommValue6)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLogSN}, true))
            Me.columnLogSN.AutoIncrement = true
            Me.columnLogSN.AutoIncrementSeed = -1
            Me.columnLogSN.AutoIncrementStep = -1
            Me.columnLogSN.AllowDBNull = false
            Me.columnLogSN.ReadOnly = true
            Me.columnLogSN.Unique = true
            Me.columnCommTime.AllowDBNull = false
        End Sub
        
        Public Function NewRemoteLogRow() As RemoteLogRow
            Return CType(Me.NewRow,RemoteLogRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RemoteLogRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RemoteLogRow)
        End Function
    End Class
    
    Partial Public Class SpecialDayDataTable
        Inherits Global.System.Data.TypedTableBase(Of SpecialDayRow)
        
        Private columnSpDate As Global.System.Data.DataColumn
        
        Private columnSpTxt As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "SpecialDay"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property SpDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpDate
            End Get
        End Property
        
        Public ReadOnly Property SpTxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpTxt
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As SpecialDayRow
            Get
                Return CType(Me.Rows(index),SpecialDayRow)
            End Get
        End Property
        
        Public Overloads Sub AddSpecialDayRow(ByVal row As SpecialDayRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SpecialDayDataTable = CType(MyBase.Clone,SpecialDayDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SpecialDayDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnSpDate = MyBase.Columns("SpDate")
            Me.columnSpTxt = MyBase.Columns("SpTxt")
        End Sub
        
        Private Sub InitClass()
            Me.columnSpDate = New Global.System.Data.DataColumn("SpDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpDate)
            Me.columnSpTxt = New Global.System.Data.DataColumn("SpTxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpTxt)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSpDate}, true))
            Me.columnSpDate.AllowDBNull = false
            Me.columnSpDate.Unique = true
        End Sub
        
        Public Function NewSpecialDayRow() As SpecialDayRow
            Return CType(Me.NewRow,SpecialDayRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SpecialDayRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SpecialDayRow)
        End Function
    End Class
    
    Partial Public Class UserDataDataTable
        Inherits Global.System.Data.TypedTableBase(Of UserDataRow)
        
        Private columnUserID As Global.System.Data.DataColumn
        
        Private columnLogInTime As Global.System.Data.DataColumn
        
        Private columnParkMode As Global.System.Data.DataColumn
        
        Private columnPay As Global.System.Data.DataColumn
        
        Private columnPayTemp As Global.System.Data.DataColumn
        
        Private columnPayTime As Global.System.Data.DataColumn
        
        Private columnCarExit As Global.System.Data.DataColumn
        
        Private columnCheckDone As Global.System.Data.DataColumn
        
        Private columnMobileID As Global.System.Data.DataColumn
        
        Private columnBateTime As Global.System.Data.DataColumn
        
        Private columnBateMoney As Global.System.Data.DataColumn
        
        Private columnLicKey As Global.System.Data.DataColumn
        
        Private columnLicUnit As Global.System.Data.DataColumn
        
        Private columnEmployee As Global.System.Data.DataColumn
        
        Private columnNeedPay As Global.System.Data.DataColumn
        
        Private columnCompanyNum As Global.System.Data.DataColumn
        
        Private columnPhotoPath As Global.System.Data.DataColumn
        
        Private columnTranKind As Global.System.Data.DataColumn
        
        Private columnElectronicMoney As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "UserData"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserID
            End Get
        End Property
        
        Public ReadOnly Property LogInTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogInTime
            End Get
        End Property
        
        Public ReadOnly Property ParkModeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParkMode
            End Get
        End Property
        
        Public ReadOnly Property PayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPay
            End Get
        End Property
        
        Public ReadOnly Property PayTempColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayTemp
            End Get
        End Property
        
        Public ReadOnly Property PayTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayTime
            End Get
        End Property
        
        Public ReadOnly Property CarExitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCarExit
            End Get
        End Property
        
        Public ReadOnly Property CheckDoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckDone
            End Get
        End Property
        
        Public ReadOnly Property MobileIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMobileID
            End Get
        End Property
        
        Public ReadOnly Property BateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBateTime
            End Get
        End Property
        
        Public ReadOnly Property BateMoneyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBateMoney
            End Get
        End Property
        
        Public ReadOnly Property LicKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicKey
            End Get
        End Property
        
        Public ReadOnly Property LicUnitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicUnit
            End Get
        End Property
        
        Public ReadOnly Property EmployeeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmployee
            End Get
        End Property
        
        Public ReadOnly Property NeedPayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNeedPay
            End Get
        End Property
        
        Public ReadOnly Property CompanyNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompanyNum
            End Get
        End Property
        
        Public ReadOnly Property PhotoPathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhotoPath
            End Get
        End Property
        
        Public ReadOnly Property TranKindColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTranKind
            End Get
        End Property
        
        Public ReadOnly Property ElectronicMoneyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnElectronicMoney
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As UserDataRow
            Get
                Return CType(Me.Rows(index),UserDataRow)
            End Get
        End Property
        
        Public Overloads Sub AddUserDataRow(ByVal row As UserDataRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As UserDataDataTable = CType(MyBase.Clone,UserDataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New UserDataDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnUserID = MyBase.Columns("UserID")
            Me.columnLogInTime = MyBase.Columns("LogInTime")
            Me.columnParkMode = MyBase.Columns("ParkMode")
            Me.columnPay = MyBase.Columns("Pay")
            Me.columnPayTemp = MyBase.Columns("PayTemp")
            Me.columnPayTime = MyBase.Columns("PayTime")
            Me.columnCarExit = MyBase.Columns("CarExit")
            Me.columnCheckDone = MyBase.Columns("CheckDone")
            Me.columnMobileID = MyBase.Columns("MobileID")
            Me.columnBateTime = MyBase.Columns("BateTime")
            Me.columnBateMoney = MyBase.Columns("BateMoney")
            Me.columnLicKey = MyBase.Columns("LicKey")
            Me.columnLicUnit = MyBase.Columns("LicUnit")
            Me.columnEmployee = MyBase.Columns("Employee")
            Me.columnNeedPay = MyBase.Columns("NeedPay")
            Me.columnCompanyNum = MyBase.Columns("CompanyNum")
            Me.columnPhotoPath = MyBase.Columns("PhotoPath")
            Me.columnTranKind = MyBase.Columns("TranKind")
            Me.columnElectronicMoney = MyBase.Columns("ElectronicMoney")
        End Sub
        
        Private Sub InitClass()
            Me.columnUserID = New Global.System.Data.DataColumn("UserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            Me.columnLogInTime = New Global.System.Data.DataColumn("LogInTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogInTime)
            Me.columnParkMode = New Global.System.Data.DataColumn("ParkMode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParkMode)
            Me.columnPay = New Global.System.Data.DataColumn("Pay", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPay)
            Me.columnPayTemp = New Global.System.Data.DataColumn("PayTemp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayTemp)
            Me.columnPayTime = New Global.System.Data.DataColumn("PayTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayTime)
            Me.columnCarExit = New Global.System.Data.DataColumn("CarExit", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarExit)
            Me.columnCheckDone = New Global.System.Data.DataColumn("CheckDone", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckDone)
            Me.columnMobileID = New Global.System.Data.DataColumn("MobileID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobileID)
            Me.columnBateTime = New Global.System.Data.DataColumn("BateTime", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBateTime)
            Me.columnBateMoney = New Global.System.Data.DataColumn("BateMoney", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBateMoney)
            Me.columnLicKey = New Global.System.Data.DataColumn("LicKey", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicKey)
            Me.columnLicUnit = New Global.System.Data.DataColumn("LicUnit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicUnit)
            Me.columnEmployee = New Global.System.Data.DataColumn("Employee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployee)
            Me.columnNeedPay = New Global.System.Data.DataColumn("NeedPay", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNeedPay)
            Me.columnCompanyNum = New Global.System.Data.DataColumn("CompanyNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyNum)
            Me.columnPhotoPath = New Global.System.Data.DataColumn("PhotoPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhotoPath)
            Me.columnTranKind = New Global.System.Data.DataColumn("TranKind", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranKind)
            Me.columnElectronicMoney = New Global.System.Data.DataColumn("ElectronicMoney", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnElectronicMoney)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnUserID}, true))
            Me.columnUserID.AllowDBNull = false
            Me.columnUserID.Unique = true
            Me.columnCarExit.AllowDBNull = false
            Me.columnCheckDone.AllowDBNull = false
        End Sub
        
        Public Function NewUserDataRow() As UserDataRow
            Return CType(Me.NewRow,UserDataRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UserDataRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UserDataRow)
        End Function
    End Class
    
    Partial Public Class UserInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of UserInfoRow)
        
        Private columnUserID As Global.System.Data.DataColumn
        
        Private columnUserName As Global.System.Data.DataColumn
        
        Private columnCarNumber As Global.System.Data.DataColumn
        
        Private columnUserPhone As Global.System.Data.DataColumn
        
        Private columnTenancyStart As Global.System.Data.DataColumn
        
        Private columnTenancyEnd As Global.System.Data.DataColumn
        
        Private columnTenancyMoney As Global.System.Data.DataColumn
        
        Private columnLogIn As Global.System.Data.DataColumn
        
        Private columnTenancyEnable As Global.System.Data.DataColumn
        
        Private columnLastLogIn As Global.System.Data.DataColumn
        
        Private columnCheckDay As Global.System.Data.DataColumn
        
        Private columnPhotoPath As Global.System.Data.DataColumn
        
        Private columnIn1 As Global.System.Data.DataColumn
        
        Private columnOut1 As Global.System.Data.DataColumn
        
        Private columnIn2 As Global.System.Data.DataColumn
        
        Private columnOut2 As Global.System.Data.DataColumn
        
        Private columnIn3 As Global.System.Data.DataColumn
        
        Private columnOut3 As Global.System.Data.DataColumn
        
        Private columnIn4 As Global.System.Data.DataColumn
        
        Private columnOut4 As Global.System.Data.DataColumn
        
        Private columnIn5 As Global.System.Data.DataColumn
        
        Private columnOut5 As Global.System.Data.DataColumn
        
        Private columnIn6 As Global.System.Data.DataColumn
        
        Private columnOut6 As Global.System.Data.DataColumn
        
        Private columnIn7 As Global.System.Data.DataColumn
        
        Private columnOut7 As Global.System.Data.DataColumn
        
        Private columnIn8 As Global.System.Data.DataColumn
        
        Private columnOut8 As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "UserInfo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserID
            End Get
        End Property
        
        Public ReadOnly Property UserNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserName
            End Get
        End Property
        
        Public ReadOnly Property CarNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCarNumber
            End Get
        End Property
        
        Public ReadOnly Property UserPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserPhone
            End Get
        End Property
        
        Public ReadOnly Property TenancyStartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTenancyStart
            End Get
        End Property
        
        Public ReadOnly Property TenancyEndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTenancyEnd
            End Get
        End Property
        
        Public ReadOnly Property TenancyMoneyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTenancyMoney
            End Get
        End Property
        
        Public ReadOnly Property LogInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogIn
            End Get
        End Property
        
        Public ReadOnly Property TenancyEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTenancyEnable
            End Get
        End Property
        
        Public ReadOnly Property LastLogInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastLogIn
            End Get
        End Property
        
        Public ReadOnly Property CheckDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckDay
            End Get
        End Property
        
        Public ReadOnly Property PhotoPathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhotoPath
            End Get
        End Property
        
        Public ReadOnly Property In1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIn1
            End Get
        End Property
        
        Public ReadOnly Property Out1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOut1
            End Get
        End Property
        
        Public ReadOnly Property In2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIn2
            End Get
        End Property
        
        Public ReadOnly Property Out2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOut2
            End Get
        End Property
        
        Public ReadOnly Property In3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIn3
            End Get
        End Property
        
        Public ReadOnly Property Out3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOut3
            End Get
        End Property
        
        Public ReadOnly Property In4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIn4
            End Get
        End Property
        
        Public ReadOnly Property Out4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOut4
            End Get
        End Property
        
        Public ReadOnly Property In5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIn5
            End Get
        End Property
        
        Public ReadOnly Property Out5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOut5
            End Get
        End Property
        
        Public ReadOnly Property In6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIn6
            End Get
        End Property
        
        Public ReadOnly Property Out6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOut6
            End Get
        End Property
        
        Public ReadOnly Property In7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIn7
            End Get
        End Property
        
        Public ReadOnly Property Out7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOut7
            End Get
        End Property
        
        Public ReadOnly Property In8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIn8
            End Get
        End Property
        
        Public ReadOnly Property Out8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOut8
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As UserInfoRow
            Get
                Return CType(Me.Rows(index),UserInfoRow)
            End Get
        End Property
        
        Public Overloads Sub AddUserInfoRow(ByVal row As UserInfoRow)
            Me.Rows.Add(row)
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As UserInfoDataTable = CType(MyBase.Clone,UserInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New UserInfoDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnUserID = MyBase.Columns("UserID")
            Me.columnUserName = MyBase.Columns("UserName")
            Me.columnCarNumber = MyBase.Columns("CarNumber")
            Me.columnUserPhone = MyBase.Columns("UserPhone")
            Me.columnTenancyStart = MyBase.Columns("TenancyStart")
            Me.columnTenancyEnd = MyBase.Columns("TenancyEnd")
            Me.columnTenancyMoney = MyBase.Columns("TenancyMoney")
            Me.columnLogIn = MyBase.Columns("LogIn")
            Me.columnTenancyEnable = MyBase.Columns("TenancyEnable")
            Me.columnLastLogIn = MyBase.Columns("LastLogIn")
            Me.columnCheckDay = MyBase.Columns("CheckDay")
            Me.columnPhotoPath = MyBase.Columns("PhotoPath")
            Me.columnIn1 = MyBase.Columns("In1")
            Me.columnOut1 = MyBase.Columns("Out1")
            Me.columnIn2 = MyBase.Columns("In2")
            Me.columnOut2 = MyBase.Columns("Out2")
            Me.columnIn3 = MyBase.Columns("In3")
            Me.columnOut3 = MyBase.Columns("Out3")
            Me.columnIn4 = MyBase.Columns("In4")
            Me.columnOut4 = MyBase.Columns("Out4")
            Me.columnIn5 = MyBase.Columns("In5")
            Me.columnOut5 = MyBase.Columns("Out5")
            Me.columnIn6 = MyBase.Columns("In6")
            Me.columnOut6 = MyBase.Columns("Out6")
            Me.columnIn7 = MyBase.Columns("In7")
            Me.columnOut7 = MyBase.Columns("Out7")
            Me.columnIn8 = MyBase.Columns("In8")
            Me.columnOut8 = MyBase.Columns("Out8")
        End Sub
        
        Private Sub InitClass()
            Me.columnUserID = New Global.System.Data.DataColumn("UserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            Me.columnUserName = New Global.System.Data.DataColumn("UserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserName)
            Me.columnCarNumber = New Global.System.Data.DataColumn("CarNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarNumber)
            Me.columnUserPhone = New Global.System.Data.DataColumn("UserPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserPhone)
            Me.columnTenancyStart = New Global.System.Data.DataColumn("TenancyStart", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTenancyStart)
            Me.columnTenancyEnd = New Global.System.Data.DataColumn("TenancyEnd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTenancyEnd)
            Me.columnTenancyMoney = New Global.System.Data.DataColumn("TenancyMoney", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTenancyMoney)
            Me.columnLogIn = New Global.System.Data.DataColumn("LogIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogIn)
            Me.columnTenancyEnable = New Global.System.Data.DataColumn("TenancyEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTenancyEnable)
            Me.columnLastLogIn = New Global.System.Data.DataColumn("LastLogIn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastLogIn)
            Me.columnCheckDay = New Global.System.Data.DataColumn("CheckDay", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckDay)
            Me.columnPhotoPath = New Global.System.Data.DataColumn("PhotoPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhotoPath)
            Me.columnIn1 = New Global.System.Data.DataColumn("In1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIn1)
            Me.columnOut1 = New Global.System.Data.DataColumn("Out1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOut1)
            Me.columnIn2 = New Global.System.Data.DataColumn("In2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIn2)
            Me.columnOut2 = New Global.System.Data.DataColumn("Out2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOut2)
            Me.columnIn3 = New Global.System.Data.DataColumn("In3", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIn3)
            Me.columnOut3 = New Global.System.Data.DataColumn("Out3", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOut3)
            Me.columnIn4 = New Global.System.Data.DataColumn("In4", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIn4)
            Me.columnOut4 = New Global.System.Data.DataColumn("Out4", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOut4)
            Me.columnIn5 = New Global.System.Data.DataColumn("In5", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIn5)
            Me.columnOut5 = New Global.System.Data.DataColumn("Out5", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOut5)
            Me.columnIn6 = New Global.System.Data.DataColumn("In6", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIn6)
            Me.columnOut6 = New Global.System.Data.DataColumn("Out6", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOut6)
            Me.columnIn7 = New Global.System.Data.DataColumn("In7", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIn7)
            Me.columnOut7 = New Global.System.Data.DataColumn("Out7", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOut7)
            Me.columnIn8 = New Global.System.Data.DataColumn("In8", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIn8)
            Me.columnOut8 = New Global.System.Data.DataColumn("Out8", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOut8)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnUserID}, true))
            Me.columnUserID.AllowDBNull = false
            Me.columnUserID.Unique = true
            Me.columnTenancyMoney.AllowDBNull = false
            Me.columnLogIn.AllowDBNull = false
            Me.columnTenancyEnable.AllowDBNull = false
        End Sub
        
        Public Function NewUserInfoRow() As UserInfoRow
            Return CType(Me.NewRow,UserInfoRow)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UserInfoRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UserInfoRow)
        End Function
    End Class
    
    Partial Public Class UserInfo1DataTable
        Inherits Global.System.Data.TypedTableBase(Of UserInfo1Row)
        
        Private columnUserID As Global.System.Data.DataColumn
        
        Private columnUserName As Global.System.Data.DataColumn
        
        Private columnCarNumber As Global.System.Data.DataColumn
        
        Private columnUserPhone As Global.System.Data.DataColumn
        
        Private columnTenancyStart As Global.System.Data.DataColumn
        
        Private columnTenancyEnd As Global.System.Data.DataColumn
        
        Private columnTenancyMoney As Global.System.Data.DataColumn
        
        Private columnLogIn As Global.System.Data.DataColumn
        
        Private columnTenancyEnable As Global.System.Data.DataColumn
        
        Private columnLastLogIn As Global.System.Data.DataColumn
        
        Private columnCheckDay As Global.System.Data.DataColumn
        
        Private columnPhotoPath As Global.System.Data.DataColumn
        
        Private columnIn1 As Global.System.Data.DataColumn
        
        Private columnOut1 As Global.System.Data.DataColumn
        
        Private columnIn2 As Global.System.Data.DataColumn
        
        Private columnOut2 As Global.System.Data.DataColumn
        
        Private columnIn3 As Global.System.Data.DataColumn
        
        Private columnOut3 As Global.System.Data.DataColumn
        
        Private columnIn4 As Global.System.Data.DataColumn
        
        Private columnOut4 As Global.System.Data.DataColumn
        
        Private columnIn5 As Global.System.Data.DataColumn
        
        Private columnOut5 As Global.System.Data.DataColumn
        
        Private columnIn6 As Global.System.Data.DataColumn
        
        Private columnOut6 As Global.System.Data.DataColumn
        
        Private columnIn7 As Global.System.Data.DataColumn
        
        Private columnOut7 As Global.System.Data.DataColumn
        
        Private columnIn8 As Global.System.Data.DataColumn
        
        Private columnOut8 As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "UserInfo1"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public ReadOnly Property UserIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserID
            End Get
        End Property
        
        Public ReadOnly Property UserNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserName
            End Get
        End Property
        
        Public ReadOnly Property CarNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCarNumber
            End Get
        End Property
        
        Public ReadOnly Property UserPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUserPhone
            End Get
        End Property
        
        Public ReadOnly Property TenancyStartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTenancyStart
            End Get
        End Property
        
        Public ReadOnly Property TenancyEndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTenancyEnd
            End Get
        End Property
        
        Public ReadOnly Property TenancyMoneyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTenancyMoney
            End Get
        End Property
        
        Public ReadOnly Property LogInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogIn
            End Get
        End Property
        
        Public ReadOnly Property TenancyEnableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTenancyEnable
            End Get
        End Property
        
        Public ReadOnly Property LastLogInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastLogIn
            End Get
        End Property
        
        Public ReadOnly Property CheckDayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckDay
            End Get
        End Property
        
        Public ReadOnly Property PhotoPathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhotoPath
            End Get
        End Property
        
        Public ReadOnly Property In1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIn1
            End Get
        End Property
        
        Public ReadOnly Property Out1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOut1
            End Get
        End Property
        
        Public ReadOnly Property In2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIn2
            End Get
        End Property
        
        Public ReadOnly Property Out2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOut2
            End Get
        End Property
        
        Public ReadOnly Property In3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIn3
            End Get
        End Property
        
        Public ReadOnly Property Out3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOut3
            End Get
        End Property
        
        Public ReadOnly Property In4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIn4
            End Get
        End Property
        
        Public ReadOnly Property Out4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOut4
            End Get
        End Property
        
        Public ReadOnly Property In5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIn5
            End Get
        End Property
        
        Public ReadOnly Property Out5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOut5
            End Get
        End Property
        
        Public ReadOnly Property In6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIn6
            End Get
        End Property
        
        Public ReadOnly Property Out6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOut6
            End Get
        End Property
        
        Public ReadOnly Property In7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIn7
            End Get
        End Property
        
        Public ReadOnly Property Out7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOut7
            End Get
        End Property
        
        Public ReadOnly Property In8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIn8
            End Get
        End Property
        
        Public ReadOnly Property Out8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOut8
            End Get
        End Property
        
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As UserInfo1Row
            Get
                Return CType(Me.Rows(index),UserInfo1Row)
            End Get
        End Property
        
        Public Overloads Sub AddUserInfo1Row(ByVal row As UserInfo1Row)
            Me.Rows.Add(row)
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As UserInfo1DataTable = CType(MyBase.Clone,UserInfo1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New UserInfo1DataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnUserID = MyBase.Columns("UserID")
            Me.columnUserName = MyBase.Columns("UserName")
            Me.columnCarNumber = MyBase.Columns("CarNumber")
            Me.columnUserPhone = MyBase.Columns("UserPhone")
            Me.columnTenancyStart = MyBase.Columns("TenancyStart")
            Me.columnTenancyEnd = MyBase.Columns("TenancyEnd")
            Me.columnTenancyMoney = MyBase.Columns("TenancyMoney")
            Me.columnLogIn = MyBase.Columns("LogIn")
            Me.columnTenancyEnable = MyBase.Columns("TenancyEnable")
            Me.columnLastLogIn = MyBase.Columns("LastLogIn")
            Me.columnCheckDay = MyBase.Columns("CheckDay")
            Me.columnPhotoPath = MyBase.Columns("PhotoPath")
            Me.columnIn1 = MyBase.Columns("In1")
            Me.columnOut1 = MyBase.Columns("Out1")
            Me.columnIn2 = MyBase.Columns("In2")
            Me.columnOut2 = MyBase.Columns("Out2")
            Me.columnIn3 = MyBase.Columns("In3")
            Me.columnOut3 = MyBase.Columns("Out3")
            Me.columnIn4 = MyBase.Columns("In4")
            Me.columnOut4 = MyBase.Columns("Out4")
            Me.columnIn5 = MyBase.Columns("In5")
            Me.columnOut5 = MyBase.Columns("Out5")
            Me.columnIn6 = MyBase.Columns("In6")
            Me.columnOut6 = MyBase.Columns("Out6")
            Me.columnIn7 = MyBase.Columns("In7")
            Me.columnOut7 = MyBase.Columns("Out7")
            Me.columnIn8 = MyBase.Columns("In8")
            Me.columnOut8 = MyBase.Columns("Out8")
        End Sub
        
        Private Sub InitClass()
            Me.columnUserID = New Global.System.Data.DataColumn("UserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            Me.columnUserName = New Global.System.Data.DataColumn("UserName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserName)
            Me.columnCarNumber = New Global.System.Data.DataColumn("CarNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarNumber)
            Me.columnUserPhone = New Global.System.Data.DataColumn("UserPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserPhone)
            Me.columnTenancyStart = New Global.System.Data.DataColumn("TenancyStart", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTenancyStart)
            Me.columnTenancyEnd = New Global.System.Data.DataColumn("TenancyEnd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTenancyEnd)
            Me.columnTenancyMoney = New Global.System.Data.DataColumn("TenancyMoney", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTenancyMoney)
            Me.columnLogIn = New Global.System.Data.DataColumn("LogIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogIn)
            Me.columnTenancyEnable = New Global.System.Data.DataColumn("TenancyEnable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTenancyEnable)
            Me.columnLastLogIn = New Global.System.Data.DataColumn("LastLogIn", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastLogIn)
            Me.columnCheckDay = New Global.System.Data.DataColumn("CheckDay", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckDay)
            Me.columnPhotoPath = New Global.System.Data.DataColumn("PhotoPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhotoPath)
            Me.columnIn1 = New Global.System.Data.DataColumn("In1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIn1)
            Me.columnOut1 = New Global.System.Data.DataColumn("Out1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOut1)
            Me.columnIn2 = New Global.System.Data.DataColumn("In2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIn2)
            Me.columnOut2 = New Global.System.Data.DataColumn("Out2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOut2)
            Me.columnIn3 = New Global.System.Data.DataColumn("In3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIn3)
            Me.columnOut3 = New Global.System.Data.DataColumn("Out3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOut3)
            Me.columnIn4 = New Global.System.Data.DataColumn("In4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIn4)
            Me.columnOut4 = New Global.System.Data.DataColumn("Out4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOut4)
            Me.columnIn5 = New Global.System.Data.DataColumn("In5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIn5)
            Me.columnOut5 = New Global.System.Data.DataColumn("Out5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOut5)
            Me.columnIn6 = New Global.System.Data.DataColumn("In6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIn6)
            Me.columnOut6 = New Global.System.Data.DataColumn("Out6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOut6)
            Me.columnIn7 = New Global.System.Data.DataColumn("In7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIn7)
            Me.columnOut7 = New Global.System.Data.DataColumn("Out7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOut7)
            Me.columnIn8 = New Global.System.Data.DataColumn("In8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIn8)
            Me.columnOut8 = New Global.System.Data.DataColumn("Out8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOut8)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnUserID}, true))
            Me.columnUserID.AllowDBNull = false
            Me.columnUserID.Unique = true
            Me.columnTenancyMoney.AllowDBNull = false
            Me.columnLogIn.AllowDBNull = false
            Me.columnTenancyEnable.AllowDBNull = false
            Me.columnIn1.ReadOnly = true
            Me.columnOut1.ReadOnly = true
            Me.columnIn2.ReadOnly = true
            Me.columnOut2.ReadOnly = true
            Me.columnIn3.ReadOnly = true
            Me.columnOut3.ReadOnly = true
            Me.columnIn4.ReadOnly = true
            Me.columnOut4.ReadOnly = true
            Me.columnIn5.ReadOnly = true
            Me.columnOut5.ReadOnly = true
            Me.columnIn6.ReadOnly = true
            Me.columnOut6.ReadOnly = true
            Me.columnIn7.ReadOnly = true
            Me.columnOut7.ReadOnly = true
            Me.columnIn8.ReadOnly = true
            Me.columnOut8.ReadOnly = true
        End Sub
        
        Public Function NewUserInfo1Row() As UserInfo1Row
            Return CType(Me.NewRow,UserInfo1Row)
        End Function
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UserInfo1Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UserInfo1Row)
        End Function
    End Class
    
    Partial Public Class FinalDataDataTable
        Inherits Global.System.Data.TypedTableBase(Of FinalDataRow)
        
        Private columnLogSN As Global.System.Data.DataColumn
        
        Private columnUserID As Global.System.Data.DataColumn
        
        Private columnParkMode As Global.System.Data.DataColumn
        
        Private columnLogInTime As Global.System.Data.DataColumn
        
        Private columnLogOutTime As Global.System.Data.DataColumn
        
        Private columnUseTime As Global.System.Data.DataColumn
        
        Private columnPay As Global.System.Data.DataColumn
        
        Private columnRemark As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "FinalData"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FinalDataDataTable = CType(MyBase.Clone,FinalDataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FinalDataDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnLogSN = MyBase.Columns("LogSN")
            Me.columnUserID = MyBase.Columns("UserID")
            Me.columnParkMode = MyBase.Columns("ParkMode")
            Me.columnLogInTime = MyBase.Columns("LogInTime")
            Me.columnLogOutTime = MyBase.Columns("LogOutTime")
            Me.columnUseTime = MyBase.Columns("UseTime")
            Me.columnPay = MyBase.Columns("Pay")
            Me.columnRemark = MyBase.Columns("Remark")
        End Sub
        
        Private Sub InitClass()
            Me.columnLogSN = New Global.System.Data.DataColumn("LogSN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogSN)
            Me.columnUserID = New Global.System.Data.DataColumn("UserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            Me.columnParkMode = New Global.System.Data.DataColumn("ParkMode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParkMode)
            Me.columnLogInTime = New Global.System.Data.DataColumn("LogInTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogInTime)
            Me.columnLogOutTime = New Global.System.Data.DataColumn("LogOutTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogOutTime)
            Me.columnUseTime = New Global.System.Data.DataColumn("UseTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseTime)
            Me.columnPay = New Global.System.Data.DataColumn("Pay", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPay)
            Me.columnRemark = New Global.System.Data.DataColumn("Remark", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRemark)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLogSN}, true))
            Me.columnLogSN.AllowDBNull = false
            Me.columnLogSN.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FinalDataRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FinalDataRow)
        End Function
    End Class
    
    Partial Public Class FinalDataScDataTable
        Inherits Global.System.Data.TypedTableBase(Of FinalDataScRow)
        
        Private columnParkMode As Global.System.Data.DataColumn
        
        Private columnCarCount As Global.System.Data.DataColumn
        
        Private columnTotalPay As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "FinalDataSc"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FinalDataScDataTable = CType(MyBase.Clone,FinalDataScDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FinalDataScDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnParkMode = MyBase.Columns("ParkMode")
            Me.columnCarCount = MyBase.Columns("CarCount")
            Me.columnTotalPay = MyBase.Columns("TotalPay")
        End Sub
        
        Private Sub InitClass()
            Me.columnParkMode = New Global.System.Data.DataColumn("ParkMode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParkMode)
            Me.columnCarCount = New Global.System.Data.DataColumn("CarCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarCount)
            Me.columnTotalPay = New Global.System.Data.DataColumn("TotalPay", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalPay)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FinalDataScRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FinalDataScRow)
        End Function
    End Class
    
    Partial Public Class FinalCheckDataTable
        Inherits Global.System.Data.TypedTableBase(Of FinalCheckRow)
        
        Private columnLogSN As Global.System.Data.DataColumn
        
        Private columnCheckTime As Global.System.Data.DataColumn
        
        Private columnCheckMode As Global.System.Data.DataColumn
        
        Private columnTotalPay As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "FinalCheck"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FinalCheckDataTable = CType(MyBase.Clone,FinalCheckDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FinalCheckDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnLogSN = MyBase.Columns("LogSN")
            Me.columnCheckTime = MyBase.Columns("CheckTime")
            Me.columnCheckMode = MyBase.Columns("CheckMode")
            Me.columnTotalPay = MyBase.Columns("TotalPay")
        End Sub
        
        Private Sub InitClass()
            Me.columnLogSN = New Global.System.Data.DataColumn("LogSN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogSN)
            Me.columnCheckTime = New Global.System.Data.DataColumn("CheckTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckTime)
            Me.columnCheckMode = New Global.System.Data.DataColumn("CheckMode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckMode)
            Me.columnTotalPay = New Global.System.Data.DataColumn("TotalPay", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalPay)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLogSN}, true))
            Me.columnLogSN.AllowDBNull = false
            Me.columnLogSN.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FinalCheckRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FinalCheckRow)
        End Function
    End Class
    
    Partial Public Class MemberLogDataTable
        Inherits Global.System.Data.TypedTableBase(Of MemberLogRow)
        
        Private columnLogSN As Global.System.Data.DataColumn
        
        Private columnUserID As Global.System.Data.DataColumn
        
        Private columnLogTime As Global.System.Data.DataColumn
        
        Private columnLogMode As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "MemberLog"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MemberLogDataTable = CType(MyBase.Clone,MemberLogDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MemberLogDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnLogSN = MyBase.Columns("LogSN")
            Me.columnUserID = MyBase.Columns("UserID")
            Me.columnLogTime = MyBase.Columns("LogTime")
            Me.columnLogMode = MyBase.Columns("LogMode")
        End Sub
        
        Private Sub InitClass()
            Me.columnLogSN = New Global.System.Data.DataColumn("LogSN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogSN)
            Me.columnUserID = New Global.System.Data.DataColumn("UserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            Me.columnLogTime = New Global.System.Data.DataColumn("LogTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogTime)
            Me.columnLogMode = New Global.System.Data.DataColumn("LogMode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogMode)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLogSN}, true))
            Me.columnLogSN.AllowDBNull = false
            Me.columnLogSN.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MemberLogRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MemberLogRow)
        End Function
    End Class
    
    Partial Public Class MemberLogScDataTable
        Inherits Global.System.Data.TypedTableBase(Of MemberLogScRow)
        
        Private columnUserID As Global.System.Data.DataColumn
        
        Private columnLogCount As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "MemberLogSc"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MemberLogScDataTable = CType(MyBase.Clone,MemberLogScDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MemberLogScDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnUserID = MyBase.Columns("UserID")
            Me.columnLogCount = MyBase.Columns("LogCount")
        End Sub
        
        Private Sub InitClass()
            Me.columnUserID = New Global.System.Data.DataColumn("UserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            Me.columnLogCount = New Global.System.Data.DataColumn("LogCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogCount)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MemberLogScRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MemberLogScRow)
        End Function
    End Class
    
    Partial Public Class FinalData_ByDayDataTable
        Inherits Global.System.Data.TypedTableBase(Of FinalData_ByDayRow)
        
        Private columnPDate As Global.System.Data.DataColumn
        
        Private columnCarCount As Global.System.Data.DataColumn
        
        Private columnTotalPay As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "FinalData_ByDay"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FinalData_ByDayDataTable = CType(MyBase.Clone,FinalData_ByDayDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FinalData_ByDayDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnPDate = MyBase.Columns("PDate")
            Me.columnCarCount = MyBase.Columns("CarCount")
            Me.columnTotalPay = MyBase.Columns("TotalPay")
        End Sub
        
        Private Sub InitClass()
            Me.columnPDate = New Global.System.Data.DataColumn("PDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDate)
            Me.columnCarCount = New Global.System.Data.DataColumn("CarCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarCount)
            Me.columnTotalPay = New Global.System.Data.DataColumn("TotalPay", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalPay)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FinalData_ByDayRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FinalData_ByDayRow)
        End Function
    End Class
    
    Partial Public Class FinalData_ByDay_ByModeDataTable
        Inherits Global.System.Data.TypedTableBase(Of FinalData_ByDay_ByModeRow)
        
        Private columnPDate As Global.System.Data.DataColumn
        
        Private columnParkMode As Global.System.Data.DataColumn
        
        Private columnCarCount As Global.System.Data.DataColumn
        
        Private columnTotalPay As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "FinalData_ByDay_ByMode"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FinalData_ByDay_ByModeDataTable = CType(MyBase.Clone,FinalData_ByDay_ByModeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FinalData_ByDay_ByModeDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnPDate = MyBase.Columns("PDate")
            Me.columnParkMode = MyBase.Columns("ParkMode")
            Me.columnCarCount = MyBase.Columns("CarCount")
            Me.columnTotalPay = MyBase.Columns("TotalPay")
        End Sub
        
        Private Sub InitClass()
            Me.columnPDate = New Global.System.Data.DataColumn("PDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDate)
            Me.columnParkMode = New Global.System.Data.DataColumn("ParkMode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParkMode)
            Me.columnCarCount = New Global.System.Data.DataColumn("CarCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarCount)
            Me.columnTotalPay = New Global.System.Data.DataColumn("TotalPay", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalPay)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FinalData_ByDay_ByModeRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FinalData_ByDay_ByModeRow)
        End Function
    End Class
    
    Partial Public Class FinalData_ByModeDataTable
        Inherits Global.System.Data.TypedTableBase(Of FinalData_ByModeRow)
        
        Private columnParkMode As Global.System.Data.DataColumn
        
        Private columnCarCount As Global.System.Data.DataColumn
        
        Private columnTotalPay As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "FinalData_ByMode"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FinalData_ByModeDataTable = CType(MyBase.Clone,FinalData_ByModeDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FinalData_ByModeDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnParkMode = MyBase.Columns("ParkMode")
            Me.columnCarCount = MyBase.Columns("CarCount")
            Me.columnTotalPay = MyBase.Columns("TotalPay")
        End Sub
        
        Private Sub InitClass()
            Me.columnParkMode = New Global.System.Data.DataColumn("ParkMode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParkMode)
            Me.columnCarCount = New Global.System.Data.DataColumn("CarCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarCount)
            Me.columnTotalPay = New Global.System.Data.DataColumn("TotalPay", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalPay)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FinalData_ByModeRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FinalData_ByModeRow)
        End Function
    End Class
    
    Partial Public Class FinalData_ByMonthDataTable
        Inherits Global.System.Data.TypedTableBase(Of FinalData_ByMonthRow)
        
        Private columnPMonth As Global.System.Data.DataColumn
        
        Private columnCarCount As Global.System.Data.DataColumn
        
        Private columnTotalPay As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "FinalData_ByMonth"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FinalData_ByMonthDataTable = CType(MyBase.Clone,FinalData_ByMonthDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FinalData_ByMonthDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnPMonth = MyBase.Columns("PMonth")
            Me.columnCarCount = MyBase.Columns("CarCount")
            Me.columnTotalPay = MyBase.Columns("TotalPay")
        End Sub
        
        Private Sub InitClass()
            Me.columnPMonth = New Global.System.Data.DataColumn("PMonth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMonth)
            Me.columnCarCount = New Global.System.Data.DataColumn("CarCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarCount)
            Me.columnTotalPay = New Global.System.Data.DataColumn("TotalPay", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalPay)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FinalData_ByMonthRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FinalData_ByMonthRow)
        End Function
    End Class
    
    Partial Public Class FinalData_InTime_CsDataTable
        Inherits Global.System.Data.TypedTableBase(Of FinalData_InTime_CsRow)
        
        Private columnInHour As Global.System.Data.DataColumn
        
        Private columnCarCount As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "FinalData_InTime_Cs"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FinalData_InTime_CsDataTable = CType(MyBase.Clone,FinalData_InTime_CsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FinalData_InTime_CsDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnInHour = MyBase.Columns("InHour")
            Me.columnCarCount = MyBase.Columns("CarCount")
        End Sub
        
        Private Sub InitClass()
            Me.columnInHour = New Global.System.Data.DataColumn("InHour", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInHour)
            Me.columnCarCount = New Global.System.Data.DataColumn("CarCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarCount)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FinalData_InTime_CsRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FinalData_InTime_CsRow)
        End Function
    End Class
    
    Partial Public Class FinalData_UseTime_CsDataTable
        Inherits Global.System.Data.TypedTableBase(Of FinalData_UseTime_CsRow)
        
        Private columnUseHour As Global.System.Data.DataColumn
        
        Private columnCarCount As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "FinalData_UseTime_Cs"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FinalData_UseTime_CsDataTable = CType(MyBase.Clone,FinalData_UseTime_CsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FinalData_UseTime_CsDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnUseHour = MyBase.Columns("UseHour")
            Me.columnCarCount = MyBase.Columns("CarCount")
        End Sub
        
        Private Sub InitClass()
            Me.columnUseHour = New Global.System.Data.DataColumn("UseHour", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUseHour)
            Me.columnCarCount = New Global.System.Data.DataColumn("CarCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCarCount)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FinalData_UseTime_CsRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FinalData_UseTime_CsRow)
        End Function
    End Class
    
    Partial Public Class UnLegalDataTable
        Inherits Global.System.Data.TypedTableBase(Of UnLegalRow)
        
        Private columnLogSN As Global.System.Data.DataColumn
        
        Private columnLogTime As Global.System.Data.DataColumn
        
        Private columnUserID As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "UnLegal"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As UnLegalDataTable = CType(MyBase.Clone,UnLegalDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New UnLegalDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnLogSN = MyBase.Columns("LogSN")
            Me.columnLogTime = MyBase.Columns("LogTime")
            Me.columnUserID = MyBase.Columns("UserID")
        End Sub
        
        Private Sub InitClass()
            Me.columnLogSN = New Global.System.Data.DataColumn("LogSN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogSN)
            Me.columnLogTime = New Global.System.Data.DataColumn("LogTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogTime)
            Me.columnUserID = New Global.System.Data.DataColumn("UserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLogSN}, true))
            Me.columnLogSN.AllowDBNull = false
            Me.columnLogSN.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UnLegalRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UnLegalRow)
        End Function
    End Class
    
    Partial Public Class InvoiceDataDataTable
        Inherits Global.System.Data.TypedTableBase(Of InvoiceDataRow)
        
        Private columnLogSN As Global.System.Data.DataColumn
        
        Private columnInvoiceSN As Global.System.Data.DataColumn
        
        Private columnInvoiceDate As Global.System.Data.DataColumn
        
        Private columnInvoiceMoney As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "InvoiceData"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As InvoiceDataDataTable = CType(MyBase.Clone,InvoiceDataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New InvoiceDataDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnLogSN = MyBase.Columns("LogSN")
            Me.columnInvoiceSN = MyBase.Columns("InvoiceSN")
            Me.columnInvoiceDate = MyBase.Columns("InvoiceDate")
            Me.columnInvoiceMoney = MyBase.Columns("InvoiceMoney")
        End Sub
        
        Private Sub InitClass()
            Me.columnLogSN = New Global.System.Data.DataColumn("LogSN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogSN)
            Me.columnInvoiceSN = New Global.System.Data.DataColumn("InvoiceSN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceSN)
            Me.columnInvoiceDate = New Global.System.Data.DataColumn("InvoiceDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceDate)
            Me.columnInvoiceMoney = New Global.System.Data.DataColumn("InvoiceMoney", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceMoney)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLogSN}, true))
            Me.columnLogSN.AllowDBNull = false
            Me.columnLogSN.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New InvoiceDataRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(InvoiceDataRow)
        End Function
    End Class
    
    Partial Public Class InvoiceData1DataTable
        Inherits Global.System.Data.TypedTableBase(Of InvoiceData1Row)
        
        Private columnPDate As Global.System.Data.DataColumn
        
        Private columnInvoiceCount As Global.System.Data.DataColumn
        
        Private columnTotalMoney As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "InvoiceData1"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As InvoiceData1DataTable = CType(MyBase.Clone,InvoiceData1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New InvoiceData1DataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnPDate = MyBase.Columns("PDate")
            Me.columnInvoiceCount = MyBase.Columns("InvoiceCount")
            Me.columnTotalMoney = MyBase.Columns("TotalMoney")
        End Sub
        
        Private Sub InitClass()
            Me.columnPDate = New Global.System.Data.DataColumn("PDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPDate)
            Me.columnInvoiceCount = New Global.System.Data.DataColumn("InvoiceCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceCount)
            Me.columnTotalMoney = New Global.System.Data.DataColumn("TotalMoney", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalMoney)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New InvoiceData1Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(InvoiceData1Row)
        End Function
    End Class
    
    Partial Public Class Invoice_ByMonthDataTable
        Inherits Global.System.Data.TypedTableBase(Of Invoice_ByMonthRow)
        
        Private columnPMonth As Global.System.Data.DataColumn
        
        Private columnInvoiceCount As Global.System.Data.DataColumn
        
        Private columnTotalMoney As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "Invoice_ByMonth"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Invoice_ByMonthDataTable = CType(MyBase.Clone,Invoice_ByMonthDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Invoice_ByMonthDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnPMonth = MyBase.Columns("PMonth")
            Me.columnInvoiceCount = MyBase.Columns("InvoiceCount")
            Me.columnTotalMoney = MyBase.Columns("TotalMoney")
        End Sub
        
        Private Sub InitClass()
            Me.columnPMonth = New Global.System.Data.DataColumn("PMonth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMonth)
            Me.columnInvoiceCount = New Global.System.Data.DataColumn("InvoiceCount", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceCount)
            Me.columnTotalMoney = New Global.System.Data.DataColumn("TotalMoney", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalMoney)
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Invoice_ByMonthRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Invoice_ByMonthRow)
        End Function
    End Class
    
    Partial Public Class PaperMoneyLogDataTable
        Inherits Global.System.Data.TypedTableBase(Of PaperMoneyLogRow)
        
        Private columnLogSN As Global.System.Data.DataColumn
        
        Private columnLogTime As Global.System.Data.DataColumn
        
        Private columnUserID As Global.System.Data.DataColumn
        
        Private columnMoney As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "PaperMoneyLog"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PaperMoneyLogDataTable = CType(MyBase.Clone,PaperMoneyLogDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PaperMoneyLogDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnLogSN = MyBase.Columns("LogSN")
            Me.columnLogTime = MyBase.Columns("LogTime")
            Me.columnUserID = MyBase.Columns("UserID")
            Me.columnMoney = MyBase.Columns("Money")
        End Sub
        
        Private Sub InitClass()
            Me.columnLogSN = New Global.System.Data.DataColumn("LogSN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogSN)
            Me.columnLogTime = New Global.System.Data.DataColumn("LogTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogTime)
            Me.columnUserID = New Global.System.Data.DataColumn("UserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            Me.columnMoney = New Global.System.Data.DataColumn("Money", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoney)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLogSN}, true))
            Me.columnLogSN.AllowDBNull = false
            Me.columnLogSN.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PaperMoneyLogRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PaperMoneyLogRow)
        End Function
    End Class
    
    Partial Public Class PaperMoneyLog3DataTable
        Inherits Global.System.Data.TypedTableBase(Of PaperMoneyLog3Row)
        
        Private columnLogSN As Global.System.Data.DataColumn
        
        Private columnLogTime As Global.System.Data.DataColumn
        
        Private columnUserID As Global.System.Data.DataColumn
        
        Private columnMoney As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "PaperMoneyLog3"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PaperMoneyLog3DataTable = CType(MyBase.Clone,PaperMoneyLog3DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PaperMoneyLog3DataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnLogSN = MyBase.Columns("LogSN")
            Me.columnLogTime = MyBase.Columns("LogTime")
            Me.columnUserID = MyBase.Columns("UserID")
            Me.columnMoney = MyBase.Columns("Money")
        End Sub
        
        Private Sub InitClass()
            Me.columnLogSN = New Global.System.Data.DataColumn("LogSN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogSN)
            Me.columnLogTime = New Global.System.Data.DataColumn("LogTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogTime)
            Me.columnUserID = New Global.System.Data.DataColumn("UserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            Me.columnMoney = New Global.System.Data.DataColumn("Money", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoney)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLogSN}, true))
            Me.columnLogSN.AllowDBNull = false
            Me.columnLogSN.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PaperMoneyLog3Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PaperMoneyLog3Row)
        End Function
    End Class
    
    Partial Public Class TokenMoneyLogDataTable
        Inherits Global.System.Data.TypedTableBase(Of TokenMoneyLogRow)
        
        Private columnLogSN As Global.System.Data.DataColumn
        
        Private columnLogTime As Global.System.Data.DataColumn
        
        Private columnUserID As Global.System.Data.DataColumn
        
        Private columnMoney As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "TokenMoneyLog"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TokenMoneyLogDataTable = CType(MyBase.Clone,TokenMoneyLogDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TokenMoneyLogDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnLogSN = MyBase.Columns("LogSN")
            Me.columnLogTime = MyBase.Columns("LogTime")
            Me.columnUserID = MyBase.Columns("UserID")
            Me.columnMoney = MyBase.Columns("Money")
        End Sub
        
        Private Sub InitClass()
            Me.columnLogSN = New Global.System.Data.DataColumn("LogSN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogSN)
            Me.columnLogTime = New Global.System.Data.DataColumn("LogTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogTime)
            Me.columnUserID = New Global.System.Data.DataColumn("UserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            Me.columnMoney = New Global.System.Data.DataColumn("Money", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoney)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLogSN}, true))
            Me.columnLogSN.AllowDBNull = false
            Me.columnLogSN.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TokenMoneyLogRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TokenMoneyLogRow)
        End Function
    End Class
    
    Partial Public Class InsertCoinLogDataTable
        Inherits Global.System.Data.TypedTableBase(Of InsertCoinLogRow)
        
        Private columnLogSN As Global.System.Data.DataColumn
        
        Private columnLogTime As Global.System.Data.DataColumn
        
        Private columnInsertMode As Global.System.Data.DataColumn
        
        Private columnUserID As Global.System.Data.DataColumn
        
        Private columnTotalCoin As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "InsertCoinLog"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As InsertCoinLogDataTable = CType(MyBase.Clone,InsertCoinLogDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New InsertCoinLogDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnLogSN = MyBase.Columns("LogSN")
            Me.columnLogTime = MyBase.Columns("LogTime")
            Me.columnInsertMode = MyBase.Columns("InsertMode")
            Me.columnUserID = MyBase.Columns("UserID")
            Me.columnTotalCoin = MyBase.Columns("TotalCoin")
        End Sub
        
        Private Sub InitClass()
            Me.columnLogSN = New Global.System.Data.DataColumn("LogSN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogSN)
            Me.columnLogTime = New Global.System.Data.DataColumn("LogTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogTime)
            Me.columnInsertMode = New Global.System.Data.DataColumn("InsertMode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsertMode)
            Me.columnUserID = New Global.System.Data.DataColumn("UserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            Me.columnTotalCoin = New Global.System.Data.DataColumn("TotalCoin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalCoin)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLogSN}, true))
            Me.columnLogSN.AllowDBNull = false
            Me.columnLogSN.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New InsertCoinLogRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(InsertCoinLogRow)
        End Function
    End Class
    
    Partial Public Class InsertCoinLog31DataTable
        Inherits Global.System.Data.TypedTableBase(Of InsertCoinLog31Row)
        
        Private columnLogSN As Global.System.Data.DataColumn
        
        Private columnLogTime As Global.System.Data.DataColumn
        
        Private columnInsertMode As Global.System.Data.DataColumn
        
        Private columnUserID As Global.System.Data.DataColumn
        
        Private columnTotalCoin As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "InsertCoinLog31"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As InsertCoinLog31DataTable = CType(MyBase.Clone,InsertCoinLog31DataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New InsertCoinLog31DataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnLogSN = MyBase.Columns("LogSN")
            Me.columnLogTime = MyBase.Columns("LogTime")
            Me.columnInsertMode = MyBase.Columns("InsertMode")
            Me.columnUserID = MyBase.Columns("UserID")
            Me.columnTotalCoin = MyBase.Columns("TotalCoin")
        End Sub
        
        Private Sub InitClass()
            Me.columnLogSN = New Global.System.Data.DataColumn("LogSN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogSN)
            Me.columnLogTime = New Global.System.Data.DataColumn("LogTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogTime)
            Me.columnInsertMode = New Global.System.Data.DataColumn("InsertMode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsertMode)
            Me.columnUserID = New Global.System.Data.DataColumn("UserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            Me.columnTotalCoin = New Global.System.Data.DataColumn("TotalCoin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalCoin)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLogSN}, true))
            Me.columnLogSN.AllowDBNull = false
            Me.columnLogSN.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New InsertCoinLog31Row(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(InsertCoinLog31Row)
        End Function
    End Class
    
    Partial Public Class SupplyCoinLogDataTable
        Inherits Global.System.Data.TypedTableBase(Of SupplyCoinLogRow)
        
        Private columnLogSN As Global.System.Data.DataColumn
        
        Private columnLogTime As Global.System.Data.DataColumn
        
        Private columnSupplyMode As Global.System.Data.DataColumn
        
        Private columnTotalCoin As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "SupplyCoinLog"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SupplyCoinLogDataTable = CType(MyBase.Clone,SupplyCoinLogDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SupplyCoinLogDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnLogSN = MyBase.Columns("LogSN")
            Me.columnLogTime = MyBase.Columns("LogTime")
            Me.columnSupplyMode = MyBase.Columns("SupplyMode")
            Me.columnTotalCoin = MyBase.Columns("TotalCoin")
        End Sub
        
        Private Sub InitClass()
            Me.columnLogSN = New Global.System.Data.DataColumn("LogSN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogSN)
            Me.columnLogTime = New Global.System.Data.DataColumn("LogTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogTime)
            Me.columnSupplyMode = New Global.System.Data.DataColumn("SupplyMode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupplyMode)
            Me.columnTotalCoin = New Global.System.Data.DataColumn("TotalCoin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalCoin)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLogSN}, true))
            Me.columnLogSN.AllowDBNull = false
            Me.columnLogSN.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SupplyCoinLogRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SupplyCoinLogRow)
        End Function
    End Class
    
    Partial Public Class DisCountLog_NetDataTable
        Inherits Global.System.Data.TypedTableBase(Of DisCountLog_NetRow)
        
        Private columnLogSN As Global.System.Data.DataColumn
        
        Private columnLogTime As Global.System.Data.DataColumn
        
        Private columnCustomerCode As Global.System.Data.DataColumn
        
        Private columnDisCountHour As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "DisCountLog_Net"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DisCountLog_NetDataTable = CType(MyBase.Clone,DisCountLog_NetDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DisCountLog_NetDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnLogSN = MyBase.Columns("LogSN")
            Me.columnLogTime = MyBase.Columns("LogTime")
            Me.columnCustomerCode = MyBase.Columns("CustomerCode")
            Me.columnDisCountHour = MyBase.Columns("DisCountHour")
        End Sub
        
        Private Sub InitClass()
            Me.columnLogSN = New Global.System.Data.DataColumn("LogSN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogSN)
            Me.columnLogTime = New Global.System.Data.DataColumn("LogTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogTime)
            Me.columnCustomerCode = New Global.System.Data.DataColumn("CustomerCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustomerCode)
            Me.columnDisCountHour = New Global.System.Data.DataColumn("DisCountHour", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisCountHour)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLogSN}, true))
            Me.columnLogSN.AllowDBNull = false
            Me.columnLogSN.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DisCountLog_NetRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DisCountLog_NetRow)
        End Function
    End Class
    
    Partial Public Class CalBillingDataTable
        Inherits Global.System.Data.TypedTableBase(Of CalBillingRow)
        
        Private columnLogSN As Global.System.Data.DataColumn
        
        Private columnBillTime As Global.System.Data.DataColumn
        
        Private columnUserID As Global.System.Data.DataColumn
        
        Private columnMoney As Global.System.Data.DataColumn
        
        Public Sub New()
            MyBase.New
            Me.TableName = "CalBilling"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CalBillingDataTable = CType(MyBase.Clone,CalBillingDataTable)
            cln.InitVars
            Return cln
        End Function
        
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CalBillingDataTable()
        End Function
        
        Friend Sub InitVars()
            Me.columnLogSN = MyBase.Columns("LogSN")
            Me.columnBillTime = MyBase.Columns("BillTime")
            Me.columnUserID = MyBase.Columns("UserID")
            Me.columnMoney = MyBase.Columns("Money")
        End Sub
        
        Private Sub InitClass()
            Me.columnLogSN = New Global.System.Data.DataColumn("LogSN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogSN)
            Me.columnBillTime = New Global.System.Data.DataColumn("BillTime", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBillTime)
            Me.columnUserID = New Global.System.Data.DataColumn("UserID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserID)
            Me.columnMoney = New Global.System.Data.DataColumn("Money", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoney)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLogSN}, true))
            Me.columnLogSN.AllowDBNull = false
            Me.columnLogSN.Unique = true
        End Sub
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CalBillingRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CalBillingRow)
        End Function
    End Class
    
    Partial Public Class AllowKeySNRow
        Inherits Global.System.Data.DataRow
        
        Private tableAllowKeySN As AllowKeySNDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAllowKeySN = CType(Me.Table,AllowKeySNDataTable)
        End Sub
        
        Public Property LogSN() As Decimal
            Get
                Return CType(Me(Me.tableAllowKeySN.LogSNColumn),Decimal)
            End Get
            Set
                Me(Me.tableAllowKeySN.LogSNColumn) = value
            End Set
        End Property
        
        Public Property KeySN() As String
            Get
                Return CType(Me(Me.tableAllowKeySN.KeySNColumn),String)
            End Get
            Set
                Me(Me.tableAllowKeySN.KeySNColumn) = value
            End Set
        End Property
        
        Public Property StoreName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAllowKeySN.StoreNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StoreName' in table 'AllowKeySN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAllowKeySN.StoreNameColumn) = value
            End Set
        End Property
        
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableAllowKeySN.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'AllowKeySN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAllowKeySN.DescriptionColumn) = value
            End Set
        End Property
        
        Public Property IsDisable() As Boolean
            Get
                Return CType(Me(Me.tableAllowKeySN.IsDisableColumn),Boolean)
            End Get
            Set
                Me(Me.tableAllowKeySN.IsDisableColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class CarSpaceRow
        Inherits Global.System.Data.DataRow
        
        Private tableCarSpace As CarSpaceDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCarSpace = CType(Me.Table,CarSpaceDataTable)
        End Sub
        
        Public Property TotalSpace() As Integer
            Get
                Return CType(Me(Me.tableCarSpace.TotalSpaceColumn),Integer)
            End Get
            Set
                Me(Me.tableCarSpace.TotalSpaceColumn) = value
            End Set
        End Property
        
        Public Property NormalUse() As Integer
            Get
                Return CType(Me(Me.tableCarSpace.NormalUseColumn),Integer)
            End Get
            Set
                Me(Me.tableCarSpace.NormalUseColumn) = value
            End Set
        End Property
        
        Public Property MemberUse() As Integer
            Get
                Return CType(Me(Me.tableCarSpace.MemberUseColumn),Integer)
            End Get
            Set
                Me(Me.tableCarSpace.MemberUseColumn) = value
            End Set
        End Property
        
        Public Property HoldSpace() As Integer
            Get
                Return CType(Me(Me.tableCarSpace.HoldSpaceColumn),Integer)
            End Get
            Set
                Me(Me.tableCarSpace.HoldSpaceColumn) = value
            End Set
        End Property
        
        Public Property Area1() As Integer
            Get
                Return CType(Me(Me.tableCarSpace.Area1Column),Integer)
            End Get
            Set
                Me(Me.tableCarSpace.Area1Column) = value
            End Set
        End Property
        
        Public Property Area2() As Integer
            Get
                Return CType(Me(Me.tableCarSpace.Area2Column),Integer)
            End Get
            Set
                Me(Me.tableCarSpace.Area2Column) = value
            End Set
        End Property
        
        Public Property Area3() As Integer
            Get
                Return CType(Me(Me.tableCarSpace.Area3Column),Integer)
            End Get
            Set
                Me(Me.tableCarSpace.Area3Column) = value
            End Set
        End Property
        
        Public Property Area4() As Integer
            Get
                Return CType(Me(Me.tableCarSpace.Area4Column),Integer)
            End Get
            Set
                Me(Me.tableCarSpace.Area4Column) = value
            End Set
        End Property
        
        Public Property Area5() As Integer
            Get
                Return CType(Me(Me.tableCarSpace.Area5Column),Integer)
            End Get
            Set
                Me(Me.tableCarSpace.Area5Column) = value
            End Set
        End Property
        
        Public Property Area6() As Integer
            Get
                Return CType(Me(Me.tableCarSpace.Area6Column),Integer)
            End Get
            Set
                Me(Me.tableCarSpace.Area6Column) = value
            End Set
        End Property
        
        Public Property Area7() As Integer
            Get
                Return CType(Me(Me.tableCarSpace.Area7Column),Integer)
            End Get
            Set
                Me(Me.tableCarSpace.Area7Column) = value
            End Set
        End Property
        
        Public Property Area8() As Integer
            Get
                Return CType(Me(Me.tableCarSpace.Area8Column),Integer)
            End Get
            Set
                Me(Me.tableCarSpace.Area8Column) = value
            End Set
        End Property
        
        Public Property Area9() As Integer
            Get
                Return CType(Me(Me.tableCarSpace.Area9Column),Integer)
            End Get
            Set
                Me(Me.tableCarSpace.Area9Column) = value
            End Set
        End Property
        
        Public Property Area10() As Integer
            Get
                Return CType(Me(Me.tableCarSpace.Area10Column),Integer)
            End Get
            Set
                Me(Me.tableCarSpace.Area10Column) = value
            End Set
        End Property
    End Class
    
    Partial Public Class ClientDataRow
        Inherits Global.System.Data.DataRow
        
        Private tableClientData As ClientDataDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableClientData = CType(Me.Table,ClientDataDataTable)
        End Sub
        
        Public Property ClientIP() As String
            Get
                Return CType(Me(Me.tableClientData.ClientIPColumn),String)
            End Get
            Set
                Me(Me.tableClientData.ClientIPColumn) = value
            End Set
        End Property
        
        Public Property ClientName() As String
            Get
                Try 
                    Return CType(Me(Me.tableClientData.ClientNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientName' in table 'ClientData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableClientData.ClientNameColumn) = value
            End Set
        End Property
        
        Public Property ClientPort() As Integer
            Get
                Return CType(Me(Me.tableClientData.ClientPortColumn),Integer)
            End Get
            Set
                Me(Me.tableClientData.ClientPortColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class CoinLogRow
        Inherits Global.System.Data.DataRow
        
        Private tableCoinLog As CoinLogDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCoinLog = CType(Me.Table,CoinLogDataTable)
        End Sub
        
        Public Property LogSN() As Decimal
            Get
                Return CType(Me(Me.tableCoinLog.LogSNColumn),Decimal)
            End Get
            Set
                Me(Me.tableCoinLog.LogSNColumn) = value
            End Set
        End Property
        
        Public Property LogTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCoinLog.LogTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LogTime' in table 'CoinLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoinLog.LogTimeColumn) = value
            End Set
        End Property
        
        Public Property RemoteIP() As String
            Get
                Try 
                    Return CType(Me(Me.tableCoinLog.RemoteIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RemoteIP' in table 'CoinLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoinLog.RemoteIPColumn) = value
            End Set
        End Property
        
        Public Property OperName() As String
            Get
                Try 
                    Return CType(Me(Me.tableCoinLog.OperNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OperName' in table 'CoinLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoinLog.OperNameColumn) = value
            End Set
        End Property
        
        Public Property UserID() As String
            Get
                Try 
                    Return CType(Me(Me.tableCoinLog.UserIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserID' in table 'CoinLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoinLog.UserIDColumn) = value
            End Set
        End Property
        
        Public Property CheckDone() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCoinLog.CheckDoneColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckDone' in table 'CoinLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoinLog.CheckDoneColumn) = value
            End Set
        End Property
        
        Public Property Coin50() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCoinLog.Coin50Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coin50' in table 'CoinLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoinLog.Coin50Column) = value
            End Set
        End Property
        
        Public Property Coin10() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCoinLog.Coin10Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coin10' in table 'CoinLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoinLog.Coin10Column) = value
            End Set
        End Property
        
        Public Property Coin5() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCoinLog.Coin5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coin5' in table 'CoinLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoinLog.Coin5Column) = value
            End Set
        End Property
        
        Public Property Coin1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCoinLog.Coin1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coin1' in table 'CoinLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoinLog.Coin1Column) = value
            End Set
        End Property
        
        Public Property TotalCoin() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCoinLog.TotalCoinColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalCoin' in table 'CoinLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoinLog.TotalCoinColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class CoinLog2Row
        Inherits Global.System.Data.DataRow
        
        Private tableCoinLog2 As CoinLog2DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCoinLog2 = CType(Me.Table,CoinLog2DataTable)
        End Sub
        
        Public Property LogSN() As Decimal
            Get
                Return CType(Me(Me.tableCoinLog2.LogSNColumn),Decimal)
            End Get
            Set
                Me(Me.tableCoinLog2.LogSNColumn) = value
            End Set
        End Property
        
        Public Property LogTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCoinLog2.LogTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LogTime' in table 'CoinLog2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoinLog2.LogTimeColumn) = value
            End Set
        End Property
        
        Public Property Coin50() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCoinLog2.Coin50Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coin50' in table 'CoinLog2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoinLog2.Coin50Column) = value
            End Set
        End Property
        
        Public Property Coin10() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCoinLog2.Coin10Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coin10' in table 'CoinLog2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoinLog2.Coin10Column) = value
            End Set
        End Property
        
        Public Property Coin5() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCoinLog2.Coin5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coin5' in table 'CoinLog2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoinLog2.Coin5Column) = value
            End Set
        End Property
        
        Public Property Coin1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCoinLog2.Coin1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coin1' in table 'CoinLog2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoinLog2.Coin1Column) = value
            End Set
        End Property
        
        Public Property TotalCoin() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCoinLog2.TotalCoinColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalCoin' in table 'CoinLog2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoinLog2.TotalCoinColumn) = value
            End Set
        End Property
        
        Public Property RemoteIP() As String
            Get
                Try 
                    Return CType(Me(Me.tableCoinLog2.RemoteIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RemoteIP' in table 'CoinLog2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoinLog2.RemoteIPColumn) = value
            End Set
        End Property
        
        Public Property OperName() As String
            Get
                Try 
                    Return CType(Me(Me.tableCoinLog2.OperNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OperName' in table 'CoinLog2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoinLog2.OperNameColumn) = value
            End Set
        End Property
        
        Public Property UserID() As String
            Get
                Try 
                    Return CType(Me(Me.tableCoinLog2.UserIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserID' in table 'CoinLog2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoinLog2.UserIDColumn) = value
            End Set
        End Property
        
        Public Property CheckDone() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCoinLog2.CheckDoneColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckDone' in table 'CoinLog2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoinLog2.CheckDoneColumn) = value
            End Set
        End Property
        
        Public Property StationID() As String
            Get
                Try 
                    Return CType(Me(Me.tableCoinLog2.StationIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StationID' in table 'CoinLog2' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoinLog2.StationIDColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class CoinLog3Row
        Inherits Global.System.Data.DataRow
        
        Private tableCoinLog3 As CoinLog3DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCoinLog3 = CType(Me.Table,CoinLog3DataTable)
        End Sub
        
        Public Property LogSN() As Decimal
            Get
                Return CType(Me(Me.tableCoinLog3.LogSNColumn),Decimal)
            End Get
            Set
                Me(Me.tableCoinLog3.LogSNColumn) = value
            End Set
        End Property
        
        Public Property LogTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCoinLog3.LogTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LogTime' in table 'CoinLog3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoinLog3.LogTimeColumn) = value
            End Set
        End Property
        
        Public Property Coin50() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCoinLog3.Coin50Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coin50' in table 'CoinLog3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoinLog3.Coin50Column) = value
            End Set
        End Property
        
        Public Property Coin10() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCoinLog3.Coin10Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coin10' in table 'CoinLog3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoinLog3.Coin10Column) = value
            End Set
        End Property
        
        Public Property Coin5() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCoinLog3.Coin5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coin5' in table 'CoinLog3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoinLog3.Coin5Column) = value
            End Set
        End Property
        
        Public Property Coin1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCoinLog3.Coin1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coin1' in table 'CoinLog3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoinLog3.Coin1Column) = value
            End Set
        End Property
        
        Public Property TotalCoin() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCoinLog3.TotalCoinColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalCoin' in table 'CoinLog3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoinLog3.TotalCoinColumn) = value
            End Set
        End Property
        
        Public Property RemoteIP() As String
            Get
                Try 
                    Return CType(Me(Me.tableCoinLog3.RemoteIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RemoteIP' in table 'CoinLog3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoinLog3.RemoteIPColumn) = value
            End Set
        End Property
        
        Public Property OperName() As String
            Get
                Try 
                    Return CType(Me(Me.tableCoinLog3.OperNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OperName' in table 'CoinLog3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoinLog3.OperNameColumn) = value
            End Set
        End Property
        
        Public Property UserID() As String
            Get
                Try 
                    Return CType(Me(Me.tableCoinLog3.UserIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserID' in table 'CoinLog3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoinLog3.UserIDColumn) = value
            End Set
        End Property
        
        Public Property CheckDone() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCoinLog3.CheckDoneColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckDone' in table 'CoinLog3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoinLog3.CheckDoneColumn) = value
            End Set
        End Property
        
        Public Property StationID() As String
            Get
                Try 
                    Return CType(Me(Me.tableCoinLog3.StationIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StationID' in table 'CoinLog3' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoinLog3.StationIDColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class CoinLog31Row
        Inherits Global.System.Data.DataRow
        
        Private tableCoinLog31 As CoinLog31DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCoinLog31 = CType(Me.Table,CoinLog31DataTable)
        End Sub
        
        Public Property LogSN() As Decimal
            Get
                Return CType(Me(Me.tableCoinLog31.LogSNColumn),Decimal)
            End Get
            Set
                Me(Me.tableCoinLog31.LogSNColumn) = value
            End Set
        End Property
        
        Public Property LogTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCoinLog31.LogTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LogTime' in table 'CoinLog31' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoinLog31.LogTimeColumn) = value
            End Set
        End Property
        
        Public Property RemoteIP() As String
            Get
                Try 
                    Return CType(Me(Me.tableCoinLog31.RemoteIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RemoteIP' in table 'CoinLog31' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoinLog31.RemoteIPColumn) = value
            End Set
        End Property
        
        Public Property OperName() As String
            Get
                Try 
                    Return CType(Me(Me.tableCoinLog31.OperNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OperName' in table 'CoinLog31' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoinLog31.OperNameColumn) = value
            End Set
        End Property
        
        Public Property UserID() As String
            Get
                Try 
                    Return CType(Me(Me.tableCoinLog31.UserIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserID' in table 'CoinLog31' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoinLog31.UserIDColumn) = value
            End Set
        End Property
        
        Public Property CheckDone() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCoinLog31.CheckDoneColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckDone' in table 'CoinLog31' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoinLog31.CheckDoneColumn) = value
            End Set
        End Property
        
        Public Property Coin50() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCoinLog31.Coin50Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coin50' in table 'CoinLog31' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoinLog31.Coin50Column) = value
            End Set
        End Property
        
        Public Property Coin10() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCoinLog31.Coin10Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coin10' in table 'CoinLog31' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoinLog31.Coin10Column) = value
            End Set
        End Property
        
        Public Property Coin5() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCoinLog31.Coin5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coin5' in table 'CoinLog31' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoinLog31.Coin5Column) = value
            End Set
        End Property
        
        Public Property Coin1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCoinLog31.Coin1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Coin1' in table 'CoinLog31' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoinLog31.Coin1Column) = value
            End Set
        End Property
        
        Public Property TotalCoin() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCoinLog31.TotalCoinColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalCoin' in table 'CoinLog31' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoinLog31.TotalCoinColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class DayMoneyRow
        Inherits Global.System.Data.DataRow
        
        Private tableDayMoney As DayMoneyDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDayMoney = CType(Me.Table,DayMoneyDataTable)
        End Sub
        
        Public Property WeekDayValue() As Short
            Get
                Return CType(Me(Me.tableDayMoney.WeekDayValueColumn),Short)
            End Get
            Set
                Me(Me.tableDayMoney.WeekDayValueColumn) = value
            End Set
        End Property
        
        Public Property DayM() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDayMoney.DayMColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DayM' in table 'DayMoney' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDayMoney.DayMColumn) = value
            End Set
        End Property
        
        Public Property H00() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDayMoney.H00Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H00' in table 'DayMoney' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDayMoney.H00Column) = value
            End Set
        End Property
        
        Public Property H01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDayMoney.H01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H01' in table 'DayMoney' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDayMoney.H01Column) = value
            End Set
        End Property
        
        Public Property H02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDayMoney.H02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H02' in table 'DayMoney' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDayMoney.H02Column) = value
            End Set
        End Property
        
        Public Property H03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDayMoney.H03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H03' in table 'DayMoney' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDayMoney.H03Column) = value
            End Set
        End Property
        
        Public Property H04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDayMoney.H04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H04' in table 'DayMoney' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDayMoney.H04Column) = value
            End Set
        End Property
        
        Public Property H05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDayMoney.H05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H05' in table 'DayMoney' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDayMoney.H05Column) = value
            End Set
        End Property
        
        Public Property H06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDayMoney.H06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H06' in table 'DayMoney' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDayMoney.H06Column) = value
            End Set
        End Property
        
        Public Property H07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDayMoney.H07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H07' in table 'DayMoney' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDayMoney.H07Column) = value
            End Set
        End Property
        
        Public Property H08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDayMoney.H08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H08' in table 'DayMoney' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDayMoney.H08Column) = value
            End Set
        End Property
        
        Public Property H09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDayMoney.H09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H09' in table 'DayMoney' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDayMoney.H09Column) = value
            End Set
        End Property
        
        Public Property H10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDayMoney.H10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H10' in table 'DayMoney' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDayMoney.H10Column) = value
            End Set
        End Property
        
        Public Property H11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDayMoney.H11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H11' in table 'DayMoney' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDayMoney.H11Column) = value
            End Set
        End Property
        
        Public Property H12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDayMoney.H12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H12' in table 'DayMoney' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDayMoney.H12Column) = value
            End Set
        End Property
        
        Public Property H13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDayMoney.H13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H13' in table 'DayMoney' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDayMoney.H13Column) = value
            End Set
        End Property
        
        Public Property H14() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDayMoney.H14Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H14' in table 'DayMoney' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDayMoney.H14Column) = value
            End Set
        End Property
        
        Public Property H15() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDayMoney.H15Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H15' in table 'DayMoney' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDayMoney.H15Column) = value
            End Set
        End Property
        
        Public Property H16() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDayMoney.H16Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H16' in table 'DayMoney' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDayMoney.H16Column) = value
            End Set
        End Property
        
        Public Property H17() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDayMoney.H17Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H17' in table 'DayMoney' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDayMoney.H17Column) = value
            End Set
        End Property
        
        Public Property H18() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDayMoney.H18Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H18' in table 'DayMoney' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDayMoney.H18Column) = value
            End Set
        End Property
        
        Public Property H19() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDayMoney.H19Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H19' in table 'DayMoney' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDayMoney.H19Column) = value
            End Set
        End Property
        
        Public Property H20() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDayMoney.H20Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H20' in table 'DayMoney' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDayMoney.H20Column) = value
            End Set
        End Property
        
        Public Property H21() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDayMoney.H21Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H21' in table 'DayMoney' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDayMoney.H21Column) = value
            End Set
        End Property
        
        Public Property H22() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDayMoney.H22Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H22' in table 'DayMoney' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDayMoney.H22Column) = value
            End Set
        End Property
        
        Public Property H23() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDayMoney.H23Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H23' in table 'DayMoney' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDayMoney.H23Column) = value
            End Set
        End Property
        
        Public Property WeekDayName() As String
            Get
                Try 
                    Return CType(Me(Me.tableDayMoney.WeekDayNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WeekDayName' in table 'DayMoney' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDayMoney.WeekDayNameColumn) = value
            End Set
        End Property
        
        Public Property FirstHorse() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDayMoney.FirstHorseColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirstHorse' in table 'DayMoney' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDayMoney.FirstHorseColumn) = value
            End Set
        End Property
        
        Public Property LimitMoney() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableDayMoney.LimitMoneyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LimitMoney' in table 'DayMoney' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDayMoney.LimitMoneyColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class DisCountLogRow
        Inherits Global.System.Data.DataRow
        
        Private tableDisCountLog As DisCountLogDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDisCountLog = CType(Me.Table,DisCountLogDataTable)
        End Sub
        
        Public Property LogSN() As Decimal
            Get
                Return CType(Me(Me.tableDisCountLog.LogSNColumn),Decimal)
            End Get
            Set
                Me(Me.tableDisCountLog.LogSNColumn) = value
            End Set
        End Property
        
        Public Property LogTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDisCountLog.LogTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LogTime' in table 'DisCountLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDisCountLog.LogTimeColumn) = value
            End Set
        End Property
        
        Public Property UserID() As String
            Get
                Try 
                    Return CType(Me(Me.tableDisCountLog.UserIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserID' in table 'DisCountLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDisCountLog.UserIDColumn) = value
            End Set
        End Property
        
        Public Property LogInTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDisCountLog.LogInTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LogInTime' in table 'DisCountLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDisCountLog.LogInTimeColumn) = value
            End Set
        End Property
        
        Public Property CardSN() As String
            Get
                Try 
                    Return CType(Me(Me.tableDisCountLog.CardSNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CardSN' in table 'DisCountLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDisCountLog.CardSNColumn) = value
            End Set
        End Property
        
        Public Property DisCountHour() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableDisCountLog.DisCountHourColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DisCountHour' in table 'DisCountLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDisCountLog.DisCountHourColumn) = value
            End Set
        End Property
        
        Public Property CustomerCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableDisCountLog.CustomerCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustomerCode' in table 'DisCountLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDisCountLog.CustomerCodeColumn) = value
            End Set
        End Property
        
        Public Property CheckDone() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableDisCountLog.CheckDoneColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckDone' in table 'DisCountLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDisCountLog.CheckDoneColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class EIDiscount_StoreRow
        Inherits Global.System.Data.DataRow
        
        Private tableEIDiscount_Store As EIDiscount_StoreDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEIDiscount_Store = CType(Me.Table,EIDiscount_StoreDataTable)
        End Sub
        
        Public Property LogSN() As Decimal
            Get
                Return CType(Me(Me.tableEIDiscount_Store.LogSNColumn),Decimal)
            End Get
            Set
                Me(Me.tableEIDiscount_Store.LogSNColumn) = value
            End Set
        End Property
        
        Public Property StoreID() As String
            Get
                Return CType(Me(Me.tableEIDiscount_Store.StoreIDColumn),String)
            End Get
            Set
                Me(Me.tableEIDiscount_Store.StoreIDColumn) = value
            End Set
        End Property
        
        Public Property StoreName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEIDiscount_Store.StoreNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StoreName' in table 'EIDiscount_Store' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEIDiscount_Store.StoreNameColumn) = value
            End Set
        End Property
        
        Public Property Telephone() As String
            Get
                Try 
                    Return CType(Me(Me.tableEIDiscount_Store.TelephoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telephone' in table 'EIDiscount_Store' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEIDiscount_Store.TelephoneColumn) = value
            End Set
        End Property
        
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableEIDiscount_Store.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'EIDiscount_Store' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEIDiscount_Store.DescriptionColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class EInvoice_ErrLogRow
        Inherits Global.System.Data.DataRow
        
        Private tableEInvoice_ErrLog As EInvoice_ErrLogDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEInvoice_ErrLog = CType(Me.Table,EInvoice_ErrLogDataTable)
        End Sub
        
        Public Property LogSN() As Decimal
            Get
                Return CType(Me(Me.tableEInvoice_ErrLog.LogSNColumn),Decimal)
            End Get
            Set
                Me(Me.tableEInvoice_ErrLog.LogSNColumn) = value
            End Set
        End Property
        
        Public Property LogTime() As Date
            Get
                Return CType(Me(Me.tableEInvoice_ErrLog.LogTimeColumn),Date)
            End Get
            Set
                Me(Me.tableEInvoice_ErrLog.LogTimeColumn) = value
            End Set
        End Property
        
        Public Property MachineID() As String
            Get
                Return CType(Me(Me.tableEInvoice_ErrLog.MachineIDColumn),String)
            End Get
            Set
                Me(Me.tableEInvoice_ErrLog.MachineIDColumn) = value
            End Set
        End Property
        
        Public Property UID() As String
            Get
                Return CType(Me(Me.tableEInvoice_ErrLog.UIDColumn),String)
            End Get
            Set
                Me(Me.tableEInvoice_ErrLog.UIDColumn) = value
            End Set
        End Property
        
        Public Property InvoiceMoney() As Integer
            Get
                Return CType(Me(Me.tableEInvoice_ErrLog.InvoiceMoneyColumn),Integer)
            End Get
            Set
                Me(Me.tableEInvoice_ErrLog.InvoiceMoneyColumn) = value
            End Set
        End Property
        
        Public Property DataString() As String
            Get
                Return CType(Me(Me.tableEInvoice_ErrLog.DataStringColumn),String)
            End Get
            Set
                Me(Me.tableEInvoice_ErrLog.DataStringColumn) = value
            End Set
        End Property
        
        Public Property RePrintFlag() As Boolean
            Get
                Return CType(Me(Me.tableEInvoice_ErrLog.RePrintFlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableEInvoice_ErrLog.RePrintFlagColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class EInvoiceInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tableEInvoiceInfo As EInvoiceInfoDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEInvoiceInfo = CType(Me.Table,EInvoiceInfoDataTable)
        End Sub
        
        Public Property ParkID() As String
            Get
                Return CType(Me(Me.tableEInvoiceInfo.ParkIDColumn),String)
            End Get
            Set
                Me(Me.tableEInvoiceInfo.ParkIDColumn) = value
            End Set
        End Property
        
        Public Property MonthMark() As String
            Get
                Return CType(Me(Me.tableEInvoiceInfo.MonthMarkColumn),String)
            End Get
            Set
                Me(Me.tableEInvoiceInfo.MonthMarkColumn) = value
            End Set
        End Property
        
        Public Property IssueMark() As Byte
            Get
                Return CType(Me(Me.tableEInvoiceInfo.IssueMarkColumn),Byte)
            End Get
            Set
                Me(Me.tableEInvoiceInfo.IssueMarkColumn) = value
            End Set
        End Property
        
        Public Property EI_SN_Start() As String
            Get
                Return CType(Me(Me.tableEInvoiceInfo.EI_SN_StartColumn),String)
            End Get
            Set
                Me(Me.tableEInvoiceInfo.EI_SN_StartColumn) = value
            End Set
        End Property
        
        Public Property EI_SN_End() As String
            Get
                Return CType(Me(Me.tableEInvoiceInfo.EI_SN_EndColumn),String)
            End Get
            Set
                Me(Me.tableEInvoiceInfo.EI_SN_EndColumn) = value
            End Set
        End Property
        
        Public Property EI_SN_Count() As Integer
            Get
                Return CType(Me(Me.tableEInvoiceInfo.EI_SN_CountColumn),Integer)
            End Get
            Set
                Me(Me.tableEInvoiceInfo.EI_SN_CountColumn) = value
            End Set
        End Property
        
        Public Property IsDisable() As Boolean
            Get
                Return CType(Me(Me.tableEInvoiceInfo.IsDisableColumn),Boolean)
            End Get
            Set
                Me(Me.tableEInvoiceInfo.IsDisableColumn) = value
            End Set
        End Property
        
        Public Property Reserve1() As String
            Get
                Return CType(Me(Me.tableEInvoiceInfo.Reserve1Column),String)
            End Get
            Set
                Me(Me.tableEInvoiceInfo.Reserve1Column) = value
            End Set
        End Property
        
        Public Property Reserve2() As String
            Get
                Return CType(Me(Me.tableEInvoiceInfo.Reserve2Column),String)
            End Get
            Set
                Me(Me.tableEInvoiceInfo.Reserve2Column) = value
            End Set
        End Property
    End Class
    
    Partial Public Class EInvoiceInfo1Row
        Inherits Global.System.Data.DataRow
        
        Private tableEInvoiceInfo1 As EInvoiceInfo1DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEInvoiceInfo1 = CType(Me.Table,EInvoiceInfo1DataTable)
        End Sub
        
        Public Property ParkID() As String
            Get
                Return CType(Me(Me.tableEInvoiceInfo1.ParkIDColumn),String)
            End Get
            Set
                Me(Me.tableEInvoiceInfo1.ParkIDColumn) = value
            End Set
        End Property
        
        Public Property MonthMark() As String
            Get
                Return CType(Me(Me.tableEInvoiceInfo1.MonthMarkColumn),String)
            End Get
            Set
                Me(Me.tableEInvoiceInfo1.MonthMarkColumn) = value
            End Set
        End Property
        
        Public Property IssueMark() As Byte
            Get
                Return CType(Me(Me.tableEInvoiceInfo1.IssueMarkColumn),Byte)
            End Get
            Set
                Me(Me.tableEInvoiceInfo1.IssueMarkColumn) = value
            End Set
        End Property
        
        Public Property EI_SN_Start() As String
            Get
                Return CType(Me(Me.tableEInvoiceInfo1.EI_SN_StartColumn),String)
            End Get
            Set
                Me(Me.tableEInvoiceInfo1.EI_SN_StartColumn) = value
            End Set
        End Property
        
        Public Property EI_SN_End() As String
            Get
                Return CType(Me(Me.tableEInvoiceInfo1.EI_SN_EndColumn),String)
            End Get
            Set
                Me(Me.tableEInvoiceInfo1.EI_SN_EndColumn) = value
            End Set
        End Property
        
        Public Property EI_SN_Count() As Integer
            Get
                Return CType(Me(Me.tableEInvoiceInfo1.EI_SN_CountColumn),Integer)
            End Get
            Set
                Me(Me.tableEInvoiceInfo1.EI_SN_CountColumn) = value
            End Set
        End Property
        
        Public Property IsDisable() As Boolean
            Get
                Return CType(Me(Me.tableEInvoiceInfo1.IsDisableColumn),Boolean)
            End Get
            Set
                Me(Me.tableEInvoiceInfo1.IsDisableColumn) = value
            End Set
        End Property
        
        Public Property Reserve1() As String
            Get
                Return CType(Me(Me.tableEInvoiceInfo1.Reserve1Column),String)
            End Get
            Set
                Me(Me.tableEInvoiceInfo1.Reserve1Column) = value
            End Set
        End Property
        
        Public Property Reserve2() As String
            Get
                Return CType(Me(Me.tableEInvoiceInfo1.Reserve2Column),String)
            End Get
            Set
                Me(Me.tableEInvoiceInfo1.Reserve2Column) = value
            End Set
        End Property
    End Class
    
    Partial Public Class EInvoiceLogRow
        Inherits Global.System.Data.DataRow
        
        Private tableEInvoiceLog As EInvoiceLogDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEInvoiceLog = CType(Me.Table,EInvoiceLogDataTable)
        End Sub
        
        Public Property LogSN() As Decimal
            Get
                Return CType(Me(Me.tableEInvoiceLog.LogSNColumn),Decimal)
            End Get
            Set
                Me(Me.tableEInvoiceLog.LogSNColumn) = value
            End Set
        End Property
        
        Public Property ParkID() As String
            Get
                Return CType(Me(Me.tableEInvoiceLog.ParkIDColumn),String)
            End Get
            Set
                Me(Me.tableEInvoiceLog.ParkIDColumn) = value
            End Set
        End Property
        
        Public Property MachineID() As String
            Get
                Return CType(Me(Me.tableEInvoiceLog.MachineIDColumn),String)
            End Get
            Set
                Me(Me.tableEInvoiceLog.MachineIDColumn) = value
            End Set
        End Property
        
        Public Property UID() As String
            Get
                Return CType(Me(Me.tableEInvoiceLog.UIDColumn),String)
            End Get
            Set
                Me(Me.tableEInvoiceLog.UIDColumn) = value
            End Set
        End Property
        
        Public Property InvoiceSN() As String
            Get
                Return CType(Me(Me.tableEInvoiceLog.InvoiceSNColumn),String)
            End Get
            Set
                Me(Me.tableEInvoiceLog.InvoiceSNColumn) = value
            End Set
        End Property
        
        Public Property InvoiceDate() As Date
            Get
                Return CType(Me(Me.tableEInvoiceLog.InvoiceDateColumn),Date)
            End Get
            Set
                Me(Me.tableEInvoiceLog.InvoiceDateColumn) = value
            End Set
        End Property
        
        Public Property InvoiceMoney() As Integer
            Get
                Return CType(Me(Me.tableEInvoiceLog.InvoiceMoneyColumn),Integer)
            End Get
            Set
                Me(Me.tableEInvoiceLog.InvoiceMoneyColumn) = value
            End Set
        End Property
        
        Public Property BuyerIdentifier() As String
            Get
                Return CType(Me(Me.tableEInvoiceLog.BuyerIdentifierColumn),String)
            End Get
            Set
                Me(Me.tableEInvoiceLog.BuyerIdentifierColumn) = value
            End Set
        End Property
        
        Public Property DonateMark() As String
            Get
                Return CType(Me(Me.tableEInvoiceLog.DonateMarkColumn),String)
            End Get
            Set
                Me(Me.tableEInvoiceLog.DonateMarkColumn) = value
            End Set
        End Property
        
        Public Property PrintMark() As String
            Get
                Return CType(Me(Me.tableEInvoiceLog.PrintMarkColumn),String)
            End Get
            Set
                Me(Me.tableEInvoiceLog.PrintMarkColumn) = value
            End Set
        End Property
        
        Public Property RandomNumber() As String
            Get
                Return CType(Me(Me.tableEInvoiceLog.RandomNumberColumn),String)
            End Get
            Set
                Me(Me.tableEInvoiceLog.RandomNumberColumn) = value
            End Set
        End Property
        
        Public Property CarrierType() As String
            Get
                Return CType(Me(Me.tableEInvoiceLog.CarrierTypeColumn),String)
            End Get
            Set
                Me(Me.tableEInvoiceLog.CarrierTypeColumn) = value
            End Set
        End Property
        
        Public Property CarrierId1() As String
            Get
                Return CType(Me(Me.tableEInvoiceLog.CarrierId1Column),String)
            End Get
            Set
                Me(Me.tableEInvoiceLog.CarrierId1Column) = value
            End Set
        End Property
        
        Public Property CarrierId2() As String
            Get
                Return CType(Me(Me.tableEInvoiceLog.CarrierId2Column),String)
            End Get
            Set
                Me(Me.tableEInvoiceLog.CarrierId2Column) = value
            End Set
        End Property
        
        Public Property NPOBAN() As String
            Get
                Return CType(Me(Me.tableEInvoiceLog.NPOBANColumn),String)
            End Get
            Set
                Me(Me.tableEInvoiceLog.NPOBANColumn) = value
            End Set
        End Property
        
        Public Property PrintState() As Byte
            Get
                Return CType(Me(Me.tableEInvoiceLog.PrintStateColumn),Byte)
            End Get
            Set
                Me(Me.tableEInvoiceLog.PrintStateColumn) = value
            End Set
        End Property
        
        Public Property TransferDone() As Boolean
            Get
                Return CType(Me(Me.tableEInvoiceLog.TransferDoneColumn),Boolean)
            End Get
            Set
                Me(Me.tableEInvoiceLog.TransferDoneColumn) = value
            End Set
        End Property
        
        Public Property Reserve1() As String
            Get
                Return CType(Me(Me.tableEInvoiceLog.Reserve1Column),String)
            End Get
            Set
                Me(Me.tableEInvoiceLog.Reserve1Column) = value
            End Set
        End Property
        
        Public Property Reserve2() As String
            Get
                Return CType(Me(Me.tableEInvoiceLog.Reserve2Column),String)
            End Get
            Set
                Me(Me.tableEInvoiceLog.Reserve2Column) = value
            End Set
        End Property
    End Class
    
    Partial Public Class EInvoiceLog_ByMonthRow
        Inherits Global.System.Data.DataRow
        
        Private tableEInvoiceLog_ByMonth As EInvoiceLog_ByMonthDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEInvoiceLog_ByMonth = CType(Me.Table,EInvoiceLog_ByMonthDataTable)
        End Sub
        
        Public Property PTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableEInvoiceLog_ByMonth.PTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PTime' in table 'EInvoiceLog_ByMonth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEInvoiceLog_ByMonth.PTimeColumn) = value
            End Set
        End Property
        
        Public Property TotalaPay() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEInvoiceLog_ByMonth.TotalaPayColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalaPay' in table 'EInvoiceLog_ByMonth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEInvoiceLog_ByMonth.TotalaPayColumn) = value
            End Set
        End Property
        
        Public Property TotalaPCount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableEInvoiceLog_ByMonth.TotalaPCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalaPCount' in table 'EInvoiceLog_ByMonth' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEInvoiceLog_ByMonth.TotalaPCountColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class MemberPayLogRow
        Inherits Global.System.Data.DataRow
        
        Private tableMemberPayLog As MemberPayLogDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMemberPayLog = CType(Me.Table,MemberPayLogDataTable)
        End Sub
        
        Public Property LogSN() As Decimal
            Get
                Return CType(Me(Me.tableMemberPayLog.LogSNColumn),Decimal)
            End Get
            Set
                Me(Me.tableMemberPayLog.LogSNColumn) = value
            End Set
        End Property
        
        Public Property UserID() As String
            Get
                Try 
                    Return CType(Me(Me.tableMemberPayLog.UserIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserID' in table 'MemberPayLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemberPayLog.UserIDColumn) = value
            End Set
        End Property
        
        Public Property LogTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMemberPayLog.LogTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LogTime' in table 'MemberPayLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemberPayLog.LogTimeColumn) = value
            End Set
        End Property
        
        Public Property Cash() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMemberPayLog.CashColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cash' in table 'MemberPayLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemberPayLog.CashColumn) = value
            End Set
        End Property
        
        Public Property IPass() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMemberPayLog.IPassColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IPass' in table 'MemberPayLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemberPayLog.IPassColumn) = value
            End Set
        End Property
        
        Public Property Money() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMemberPayLog.MoneyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Money' in table 'MemberPayLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemberPayLog.MoneyColumn) = value
            End Set
        End Property
        
        Public Property Remark() As String
            Get
                Try 
                    Return CType(Me(Me.tableMemberPayLog.RemarkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Remark' in table 'MemberPayLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemberPayLog.RemarkColumn) = value
            End Set
        End Property
        
        Public Property TransferDone() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMemberPayLog.TransferDoneColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransferDone' in table 'MemberPayLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemberPayLog.TransferDoneColumn) = value
            End Set
        End Property
        
        Public Property CheckDone() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMemberPayLog.CheckDoneColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckDone' in table 'MemberPayLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMemberPayLog.CheckDoneColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class ParkInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tableParkInfo As ParkInfoDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableParkInfo = CType(Me.Table,ParkInfoDataTable)
        End Sub
        
        Public Property ParkID() As String
            Get
                Return CType(Me(Me.tableParkInfo.ParkIDColumn),String)
            End Get
            Set
                Me(Me.tableParkInfo.ParkIDColumn) = value
            End Set
        End Property
        
        Public Property ParkName() As String
            Get
                Return CType(Me(Me.tableParkInfo.ParkNameColumn),String)
            End Get
            Set
                Me(Me.tableParkInfo.ParkNameColumn) = value
            End Set
        End Property
        
        Public Property OwnerName() As String
            Get
                Return CType(Me(Me.tableParkInfo.OwnerNameColumn),String)
            End Get
            Set
                Me(Me.tableParkInfo.OwnerNameColumn) = value
            End Set
        End Property
        
        Public Property AreaName() As String
            Get
                Return CType(Me(Me.tableParkInfo.AreaNameColumn),String)
            End Get
            Set
                Me(Me.tableParkInfo.AreaNameColumn) = value
            End Set
        End Property
        
        Public Property Lat() As String
            Get
                Return CType(Me(Me.tableParkInfo.LatColumn),String)
            End Get
            Set
                Me(Me.tableParkInfo.LatColumn) = value
            End Set
        End Property
        
        Public Property Lng() As String
            Get
                Return CType(Me(Me.tableParkInfo.LngColumn),String)
            End Get
            Set
                Me(Me.tableParkInfo.LngColumn) = value
            End Set
        End Property
        
        Public Property Location() As String
            Get
                Return CType(Me(Me.tableParkInfo.LocationColumn),String)
            End Get
            Set
                Me(Me.tableParkInfo.LocationColumn) = value
            End Set
        End Property
        
        Public Property Telephone() As String
            Get
                Return CType(Me(Me.tableParkInfo.TelephoneColumn),String)
            End Get
            Set
                Me(Me.tableParkInfo.TelephoneColumn) = value
            End Set
        End Property
        
        Public Property BusinessHours() As String
            Get
                Return CType(Me(Me.tableParkInfo.BusinessHoursColumn),String)
            End Get
            Set
                Me(Me.tableParkInfo.BusinessHoursColumn) = value
            End Set
        End Property
        
        Public Property ChargeWay() As String
            Get
                Return CType(Me(Me.tableParkInfo.ChargeWayColumn),String)
            End Get
            Set
                Me(Me.tableParkInfo.ChargeWayColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class PlateControlListRow
        Inherits Global.System.Data.DataRow
        
        Private tablePlateControlList As PlateControlListDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePlateControlList = CType(Me.Table,PlateControlListDataTable)
        End Sub
        
        Public Property LogSN() As Decimal
            Get
                Return CType(Me(Me.tablePlateControlList.LogSNColumn),Decimal)
            End Get
            Set
                Me(Me.tablePlateControlList.LogSNColumn) = value
            End Set
        End Property
        
        Public Property PlateNum() As String
            Get
                Return CType(Me(Me.tablePlateControlList.PlateNumColumn),String)
            End Get
            Set
                Me(Me.tablePlateControlList.PlateNumColumn) = value
            End Set
        End Property
        
        Public Property ControlMode() As Boolean
            Get
                Return CType(Me(Me.tablePlateControlList.ControlModeColumn),Boolean)
            End Get
            Set
                Me(Me.tablePlateControlList.ControlModeColumn) = value
            End Set
        End Property
        
        Public Property UnitName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlateControlList.UnitNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitName' in table 'PlateControlList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlateControlList.UnitNameColumn) = value
            End Set
        End Property
        
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tablePlateControlList.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'PlateControlList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePlateControlList.DescriptionColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class RemoteLogRow
        Inherits Global.System.Data.DataRow
        
        Private tableRemoteLog As RemoteLogDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRemoteLog = CType(Me.Table,RemoteLogDataTable)
        End Sub
        
        Public Property LogSN() As Decimal
            Get
                Return CType(Me(Me.tableRemoteLog.LogSNColumn),Decimal)
            End Get
            Set
                Me(Me.tableRemoteLog.LogSNColumn) = value
            End Set
        End Property
        
        Public Property CommTime() As Date
            Get
                Return CType(Me(Me.tableRemoteLog.CommTimeColumn),Date)
            End Get
            Set
                Me(Me.tableRemoteLog.CommTimeColumn) = value
            End Set
        End Property
        
        Public Property UserIP() As String
            Get
                Try 
                    Return CType(Me(Me.tableRemoteLog.UserIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserIP' in table 'RemoteLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemoteLog.UserIPColumn) = value
            End Set
        End Property
        
        Public Property UserName() As String
            Get
                Try 
                    Return CType(Me(Me.tableRemoteLog.UserNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserName' in table 'RemoteLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemoteLog.UserNameColumn) = value
            End Set
        End Property
        
        Public Property CommType() As String
            Get
                Try 
                    Return CType(Me(Me.tableRemoteLog.CommTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CommType' in table 'RemoteLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemoteLog.CommTypeColumn) = value
            End Set
        End Property
        
        Public Property CommValue1() As String
            Get
                Try 
                    Return CType(Me(Me.tableRemoteLog.CommValue1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CommValue1' in table 'RemoteLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemoteLog.CommValue1Column) = value
            End Set
        End Property
        
        Public Property CommValue2() As String
            Get
                Try 
                    Return CType(Me(Me.tableRemoteLog.CommValue2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CommValue2' in table 'RemoteLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemoteLog.CommValue2Column) = value
            End Set
        End Property
        
        Public Property CommValue3() As String
            Get
                Try 
                    Return CType(Me(Me.tableRemoteLog.CommValue3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CommValue3' in table 'RemoteLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemoteLog.CommValue3Column) = value
            End Set
        End Property
        
        Public Property CommValue4() As String
            Get
                Try 
                    Return CType(Me(Me.tableRemoteLog.CommValue4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CommValue4' in table 'RemoteLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemoteLog.CommValue4Column) = value
            End Set
        End Property
        
        Public Property CommValue5() As String
            Get
                Try 
                    Return CType(Me(Me.tableRemoteLog.CommValue5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CommValue5' in table 'RemoteLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemoteLog.CommValue5Column) = value
            End Set
        End Property
        
        Public Property CommValue6() As String
            Get
                Try 
                    Return CType(Me(Me.tableRemoteLog.CommValue6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CommValue6' in table 'RemoteLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRemoteLog.CommValue6Column) = value
            End Set
        End Property
    End Class
    
    Partial Public Class SpecialDayRow
        Inherits Global.System.Data.DataRow
        
        Private tableSpecialDay As SpecialDayDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSpecialDay = CType(Me.Table,SpecialDayDataTable)
        End Sub
        
        Public Property SpDate() As Date
            Get
                Return CType(Me(Me.tableSpecialDay.SpDateColumn),Date)
            End Get
            Set
                Me(Me.tableSpecialDay.SpDateColumn) = value
            End Set
        End Property
        
        Public Property SpTxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableSpecialDay.SpTxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpTxt' in table 'SpecialDay' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSpecialDay.SpTxtColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class UserDataRow
        Inherits Global.System.Data.DataRow
        
        Private tableUserData As UserDataDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUserData = CType(Me.Table,UserDataDataTable)
        End Sub
        
        Public Property UserID() As String
            Get
                Return CType(Me(Me.tableUserData.UserIDColumn),String)
            End Get
            Set
                Me(Me.tableUserData.UserIDColumn) = value
            End Set
        End Property
        
        Public Property LogInTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUserData.LogInTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LogInTime' in table 'UserData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserData.LogInTimeColumn) = value
            End Set
        End Property
        
        Public Property ParkMode() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserData.ParkModeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParkMode' in table 'UserData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserData.ParkModeColumn) = value
            End Set
        End Property
        
        Public Property Pay() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUserData.PayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pay' in table 'UserData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserData.PayColumn) = value
            End Set
        End Property
        
        Public Property PayTemp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUserData.PayTempColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayTemp' in table 'UserData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserData.PayTempColumn) = value
            End Set
        End Property
        
        Public Property PayTime() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUserData.PayTimeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayTime' in table 'UserData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserData.PayTimeColumn) = value
            End Set
        End Property
        
        Public Property CarExit() As Boolean
            Get
                Return CType(Me(Me.tableUserData.CarExitColumn),Boolean)
            End Get
            Set
                Me(Me.tableUserData.CarExitColumn) = value
            End Set
        End Property
        
        Public Property CheckDone() As Boolean
            Get
                Return CType(Me(Me.tableUserData.CheckDoneColumn),Boolean)
            End Get
            Set
                Me(Me.tableUserData.CheckDoneColumn) = value
            End Set
        End Property
        
        Public Property MobileID() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserData.MobileIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MobileID' in table 'UserData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserData.MobileIDColumn) = value
            End Set
        End Property
        
        Public Property BateTime() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUserData.BateTimeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BateTime' in table 'UserData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserData.BateTimeColumn) = value
            End Set
        End Property
        
        Public Property BateMoney() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUserData.BateMoneyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BateMoney' in table 'UserData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserData.BateMoneyColumn) = value
            End Set
        End Property
        
        Public Property LicKey() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserData.LicKeyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicKey' in table 'UserData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserData.LicKeyColumn) = value
            End Set
        End Property
        
        Public Property LicUnit() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserData.LicUnitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicUnit' in table 'UserData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserData.LicUnitColumn) = value
            End Set
        End Property
        
        Public Property Employee() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserData.EmployeeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Employee' in table 'UserData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserData.EmployeeColumn) = value
            End Set
        End Property
        
        Public Property NeedPay() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUserData.NeedPayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NeedPay' in table 'UserData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserData.NeedPayColumn) = value
            End Set
        End Property
        
        Public Property CompanyNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserData.CompanyNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompanyNum' in table 'UserData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserData.CompanyNumColumn) = value
            End Set
        End Property
        
        Public Property PhotoPath() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserData.PhotoPathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PhotoPath' in table 'UserData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserData.PhotoPathColumn) = value
            End Set
        End Property
        
        Public Property TranKind() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserData.TranKindColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TranKind' in table 'UserData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserData.TranKindColumn) = value
            End Set
        End Property
        
        Public Property ElectronicMoney() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableUserData.ElectronicMoneyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ElectronicMoney' in table 'UserData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserData.ElectronicMoneyColumn) = value
            End Set
        End Property
    End Class
    
    Partial Public Class UserInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tableUserInfo As UserInfoDataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUserInfo = CType(Me.Table,UserInfoDataTable)
        End Sub
        
        Public Property UserID() As String
            Get
                Return CType(Me(Me.tableUserInfo.UserIDColumn),String)
            End Get
            Set
                Me(Me.tableUserInfo.UserIDColumn) = value
            End Set
        End Property
        
        Public Property UserName() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserInfo.UserNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserName' in table 'UserInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserInfo.UserNameColumn) = value
            End Set
        End Property
        
        Public Property CarNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserInfo.CarNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CarNumber' in table 'UserInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserInfo.CarNumberColumn) = value
            End Set
        End Property
        
        Public Property UserPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserInfo.UserPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserPhone' in table 'UserInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserInfo.UserPhoneColumn) = value
            End Set
        End Property
        
        Public Property TenancyStart() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUserInfo.TenancyStartColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TenancyStart' in table 'UserInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserInfo.TenancyStartColumn) = value
            End Set
        End Property
        
        Public Property TenancyEnd() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUserInfo.TenancyEndColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TenancyEnd' in table 'UserInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserInfo.TenancyEndColumn) = value
            End Set
        End Property
        
        Public Property TenancyMoney() As Short
            Get
                Return CType(Me(Me.tableUserInfo.TenancyMoneyColumn),Short)
            End Get
            Set
                Me(Me.tableUserInfo.TenancyMoneyColumn) = value
            End Set
        End Property
        
        Public Property LogIn() As Boolean
            Get
                Return CType(Me(Me.tableUserInfo.LogInColumn),Boolean)
            End Get
            Set
                Me(Me.tableUserInfo.LogInColumn) = value
            End Set
        End Property
        
        Public Property TenancyEnable() As Boolean
            Get
                Return CType(Me(Me.tableUserInfo.TenancyEnableColumn),Boolean)
            End Get
            Set
                Me(Me.tableUserInfo.TenancyEnableColumn) = value
            End Set
        End Property
        
        Public Property LastLogIn() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUserInfo.LastLogInColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastLogIn' in table 'UserInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserInfo.LastLogInColumn) = value
            End Set
        End Property
        
        Public Property CheckDay() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUserInfo.CheckDayColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckDay' in table 'UserInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserInfo.CheckDayColumn) = value
            End Set
        End Property
        
        Public Property PhotoPath() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserInfo.PhotoPathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PhotoPath' in table 'UserInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserInfo.PhotoPathColumn) = value
            End Set
        End Property
        
        Public Property In1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUserInfo.In1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'In1' in table 'UserInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserInfo.In1Column) = value
            End Set
        End Property
        
        Public Property Out1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUserInfo.Out1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Out1' in table 'UserInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserInfo.Out1Column) = value
            End Set
        End Property
        
        Public Property In2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUserInfo.In2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'In2' in table 'UserInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserInfo.In2Column) = value
            End Set
        End Property
        
        Public Property Out2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUserInfo.Out2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Out2' in table 'UserInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserInfo.Out2Column) = value
            End Set
        End Property
        
        Public Property In3() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUserInfo.In3Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'In3' in table 'UserInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserInfo.In3Column) = value
            End Set
        End Property
        
        Public Property Out3() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUserInfo.Out3Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Out3' in table 'UserInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserInfo.Out3Column) = value
            End Set
        End Property
        
        Public Property In4() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUserInfo.In4Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'In4' in table 'UserInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserInfo.In4Column) = value
            End Set
        End Property
        
        Public Property Out4() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUserInfo.Out4Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Out4' in table 'UserInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserInfo.Out4Column) = value
            End Set
        End Property
        
        Public Property In5() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUserInfo.In5Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'In5' in table 'UserInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserInfo.In5Column) = value
            End Set
        End Property
        
        Public Property Out5() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUserInfo.Out5Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Out5' in table 'UserInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserInfo.Out5Column) = value
            End Set
        End Property
        
        Public Property In6() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUserInfo.In6Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'In6' in table 'UserInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserInfo.In6Column) = value
            End Set
        End Property
        
        Public Property Out6() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUserInfo.Out6Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Out6' in table 'UserInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserInfo.Out6Column) = value
            End Set
        End Property
        
        Public Property In7() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUserInfo.In7Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'In7' in table 'UserInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserInfo.In7Column) = value
            End Set
        End Property
        
        Public Property Out7() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUserInfo.Out7Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Out7' in table 'UserInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserInfo.Out7Column) = value
            End Set
        End Property
        
        Public Property In8() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUserInfo.In8Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'In8' in table 'UserInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserInfo.In8Column) = value
            End Set
        End Property
        
        Public Property Out8() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUserInfo.Out8Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Out8' in table 'UserInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserInfo.Out8Column) = value
            End Set
        End Property
    End Class
    
    Partial Public Class UserInfo1Row
        Inherits Global.System.Data.DataRow
        
        Private tableUserInfo1 As UserInfo1DataTable
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUserInfo1 = CType(Me.Table,UserInfo1DataTable)
        End Sub
        
        Public Property UserID() As String
            Get
                Return CType(Me(Me.tableUserInfo1.UserIDColumn),String)
            End Get
            Set
                Me(Me.tableUserInfo1.UserIDColumn) = value
            End Set
        End Property
        
        Public Property UserName() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserInfo1.UserNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserName' in table 'UserInfo1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserInfo1.UserNameColumn) = value
            End Set
        End Property
        
        Public Property CarNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserInfo1.CarNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CarNumber' in table 'UserInfo1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserInfo1.CarNumberColumn) = value
            End Set
        End Property
        
        Public Property UserPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserInfo1.UserPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UserPhone' in table 'UserInfo1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserInfo1.UserPhoneColumn) = value
            End Set
        End Property
        
        Public Property TenancyStart() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUserInfo1.TenancyStartColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TenancyStart' in table 'UserInfo1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserInfo1.TenancyStartColumn) = value
            End Set
        End Property
        
        Public Property TenancyEnd() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUserInfo1.TenancyEndColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TenancyEnd' in table 'UserInfo1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserInfo1.TenancyEndColumn) = value
            End Set
        End Property
        
        Public Property TenancyMoney() As Short
            Get
                Return CType(Me(Me.tableUserInfo1.TenancyMoneyColumn),Short)
            End Get
            Set
                Me(Me.tableUserInfo1.TenancyMoneyColumn) = value
            End Set
        End Property
        
        Public Property LogIn() As Boolean
            Get
                Return CType(Me(Me.tableUserInfo1.LogInColumn),Boolean)
            End Get
            Set
                Me(Me.tableUserInfo1.LogInColumn) = value
            End Set
        End Property
        
        Public Property TenancyEnable() As Boolean
            Get
                Return CType(Me(Me.tableUserInfo1.TenancyEnableColumn),Boolean)
            End Get
            Set
                Me(Me.tableUserInfo1.TenancyEnableColumn) = value
            End Set
        End Property
        
        Public Property LastLogIn() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUserInfo1.LastLogInColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastLogIn' in table 'UserInfo1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserInfo1.LastLogInColumn) = value
            End Set
        End Property
        
        Public Property CheckDay() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUserInfo1.CheckDayColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckDay' in table 'UserInfo1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserInfo1.CheckDayColumn) = value
            End Set
        End Property
        
        Public Property PhotoPath() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserInfo1.PhotoPathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PhotoPath' in table 'UserInfo1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserInfo1.PhotoPathColumn) = value
            End Set
        End Property
        
        Public Property In1() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserInfo1.In1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'In1' in table 'UserInfo1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserInfo1.In1Column) = value
            End Set
        End Property
        
        Public Property Out1() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserInfo1.Out1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Out1' in table 'UserInfo1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserInfo1.Out1Column) = value
            End Set
        End Property
        
        Public Property In2() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserInfo1.In2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'In2' in table 'UserInfo1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserInfo1.In2Column) = value
            End Set
        End Property
        
        Public Property Out2() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserInfo1.Out2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Out2' in table 'UserInfo1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserInfo1.Out2Column) = value
            End Set
        End Property
        
        Public Property In3() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserInfo1.In3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'In3' in table 'UserInfo1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserInfo1.In3Column) = value
            End Set
        End Property
        
        Public Property Out3() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserInfo1.Out3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Out3' in table 'UserInfo1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserInfo1.Out3Column) = value
            End Set
        End Property
        
        Public Property In4() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserInfo1.In4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'In4' in table 'UserInfo1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserInfo1.In4Column) = value
            End Set
        End Property
        
        Public Property Out4() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserInfo1.Out4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Out4' in table 'UserInfo1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserInfo1.Out4Column) = value
            End Set
        End Property
        
        Public Property In5() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserInfo1.In5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'In5' in table 'UserInfo1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserInfo1.In5Column) = value
            End Set
        End Property
        
        Public Property Out5() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserInfo1.Out5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Out5' in table 'UserInfo1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserInfo1.Out5Column) = value
            End Set
        End Property
        
        Public Property In6() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserInfo1.In6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'In6' in table 'UserInfo1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserInfo1.In6Column) = value
            End Set
        End Property
        
        Public Property Out6() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserInfo1.Out6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Out6' in table 'UserInfo1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserInfo1.Out6Column) = value
            End Set
        End Property
        
        Public Property In7() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserInfo1.In7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'In7' in table 'UserInfo1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserInfo1.In7Column) = value
            End Set
        End Property
        
        Public Property Out7() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserInfo1.Out7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Out7' in table 'UserInfo1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserInfo1.Out7Column) = value
            End Set
        End Property
        
        Public Property In8() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserInfo1.In8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'In8' in table 'UserInfo1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserInfo1.In8Column) = value
            End Set
        End Property
        
        Public Property Out8() As String
            Get
                Try 
                    Return CType(Me(Me.tableUserInfo1.Out8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Out8' in table 'UserInfo1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUserInfo1.Out8Column) = value
            End Set
        End Property
    End Class
    
    Partial Public Class FinalDataRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class FinalDataScRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class FinalCheckRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class MemberLogRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class MemberLogScRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class FinalData_ByDayRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class FinalData_ByDay_ByModeRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class FinalData_ByModeRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class FinalData_ByMonthRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class FinalData_InTime_CsRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class FinalData_UseTime_CsRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class UnLegalRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class InvoiceDataRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class InvoiceData1Row
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class Invoice_ByMonthRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class PaperMoneyLogRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class PaperMoneyLog3Row
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class TokenMoneyLogRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class InsertCoinLogRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class InsertCoinLog31Row
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class SupplyCoinLogRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class DisCountLog_NetRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Partial Public Class CalBillingRow
        Inherits Global.System.Data.DataRow
        
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    Public Class EInvoiceLogRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As EInvoiceLogRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As EInvoiceLogRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As EInvoiceLogRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Public Class EInvoiceLog_ByMonthRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As EInvoiceLog_ByMonthRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        Public Sub New(ByVal row As EInvoiceLog_ByMonthRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        Public ReadOnly Property Row() As EInvoiceLog_ByMonthRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
