Imports ZenveNo

' R1/R2: frmSelectLog's report buttons, each opening frmCPLogAll with its report in the viewer
' (the Crystal Reports stand-in shows the report's texts and the rows of its tables), and the
' billing text file. Every test puts rows inside and outside the days 2024/03/10 ~ 2024/03/12.
Public Class ReportTests
    Private Shared ReadOnly D1 As New Date(2024, 3, 10)
    Private Shared ReadOnly D2 As New Date(2024, 3, 12)

    Public Sub New()
        TestProgram.Start()
        Shown.Clear()
        Answers.Clear()
    End Sub

    ' R1: each report button shows its report's rows: those in the date range (serial range for
    ' Button6, the current and later number tracks for Button28, all for the lists without
    ' parameters), with frmSelectLog's inputs as they start.
    <Theory>
    <InlineData("Button1", False, "FinalData", "UserID", "A1")>
    <InlineData("Button2", False, "FinalDataSc", "TotalPay", "0|100")>
    <InlineData("Button3", False, "FinalCheck", "CheckMode", "日結|交班")>
    <InlineData("Button14", False, "MemberLog", "UserID", "M1|M1|M2|M2")>
    <InlineData("Button15", False, "MemberLogSc", "LogCount", "1|2")>
    <InlineData("Button16", False, "UserData", "UserID", "U1|U2")>
    <InlineData("Button24", False, "UserData", "UserID", "U1|U2")>
    <InlineData("Button17", False, "UserInfo1", "UserID", "V1|V2")>
    <InlineData("Button18", False, "FinalData_ByDay", "PDate", "2024/03/10|2024/03/12")>
    <InlineData("Button19", False, "FinalData_ByDay_ByMode", "ParkMode", "計時制|月租制|計時制")>
    <InlineData("Button20", False, "FinalData_ByMode", "CarCount", "1|2")>
    <InlineData("Button21", False, "FinalData_ByMonth", "TotalPay", "100")>
    <InlineData("Button7", False, "FinalData_InTime_Cs", "InHour", "07|09|10")>
    <InlineData("Button8", False, "FinalData_UseTime_Cs", "UseHour", "0|2|13")>
    <InlineData("Button4", False, "CoinLog", "UserID", "C1")>
    <InlineData("Button4", True, "CoinLog31", "UserID", "C3")>
    <InlineData("Button5", False, "UnLegal", "UserID", "L1")>
    <InlineData("Button13", False, "InsertCoinLog", "UserID", "I1|I2")>
    <InlineData("Button13", True, "InsertCoinLog31", "UserID", "I3")>
    <InlineData("Button22", False, "SupplyCoinLog", "TotalCoin", "500")>
    <InlineData("Button6", False, "InvoiceData", "InvoiceSN", "AB00000010|AB00000015")>
    <InlineData("Button9", False, "InvoiceData1", "TotalMoney", "100|120")>
    <InlineData("Button12", False, "Invoice_ByMonth", "InvoiceCount", "3")>
    <InlineData("Button10", False, "PaperMoneyLog", "UserID", "P1|P2")>
    <InlineData("Button32", True, "PaperMoneyLog3", "UserID", "Q3")>
    <InlineData("Button11", False, "DisCountLog", "UserID", "D1")>
    <InlineData("Button23", False, "TokenMoneyLog", "Money", "80")>
    <InlineData("Button31", False, "DisCountLog_Net", "CustomerCode", "S01|T01")>
    <InlineData("Button26", False, "EInvoiceLog", "InvoiceSN", "EA00000001|EA00000002")>
    <InlineData("Button25", False, "EInvoiceLog_ByMonth", "TotalaPay", "300")>
    <InlineData("Button27", False, "EInvoice_ErrLog", "UID", "E1")>
    <InlineData("Button28", False, "EInvoiceInfo", "MonthMark", "99902")>
    <InlineData("Button29", False, "CalBilling", "UserID", "B1|B2")>
    Public Sub R1_ReportButton_ShowsItsRows(ByVal button As String, ByVal member As Boolean, ByVal table As String, ByVal column As String, ByVal rows As String)
        Seed()
        OnUi(Sub()
                 Dim f As frmSelectLog = OpenSelectLog()
                 f.CheckBox3.Checked = member
                 Dim r As frmCPLogAll = Press(f, button)
                 Assert.Equal(rows, String.Join("|", Shows(r, table, column)))
                 ' Only the report's own table is shown.
                 Assert.Single(r.CrystalReportViewer1.Controls.Find(table, True))
                 Assert.Equal(1, Grids(r).Count)
                 If gReportKing <> 901 Then Assert.Contains(gLogAllText(0), Texts(r))
                 r.Close()
                 f.Close()
             End Sub)
    End Sub

    ' The filters the reports rest on: parking mode, paid amount ("greater than") and the
    ' back-filled rows (hidden, all, or only those) of the parking log; in/out mode and member
    ' code of the member log; user code of the banknote log; the "second condition" prefix of
    ' the network discounts; coin-insert mode.
    <Theory>
    <InlineData("Button1", "ComboBox1=1;CheckBox1=True", "FinalData", "UserID", "A1|A3")>
    <InlineData("Button1", "TextBox4=50;CheckBox1=True", "FinalData", "UserID", "A3")>
    <InlineData("Button1", "TextBox4=-1;CheckBox1=True", "FinalData", "UserID", "A1|A3|A2")>
    <InlineData("Button1", "TextBox4=;CheckBox2=True", "FinalData", "UserID", "A3")>
    <InlineData("Button14", "ComboBox3=1;TextBox2=2", "MemberLog", "UserID", "M2|M2")>
    <InlineData("Button14", "ComboBox3=2", "MemberLog", "UserID", "M1")>
    <InlineData("Button32", "TextBox1=P2", "PaperMoneyLog", "UserID", "P2")>
    <InlineData("Button31", "TextBox6=S0", "DisCountLog_Net", "CustomerCode", "S01")>
    <InlineData("Button13", "ComboBox6=2", "InsertCoinLog", "UserID", "I2")>
    Public Sub R1_ReportFilters(ByVal button As String, ByVal inputs As String, ByVal table As String, ByVal column As String, ByVal rows As String)
        Seed()
        OnUi(Sub()
                 Dim f As frmSelectLog = OpenSelectLog()
                 For Each setting In inputs.Split(";"c)
                     Dim c As Control = f.Controls.Find(setting.Split("="c)(0), True)(0)
                     Dim value As String = setting.Split("="c)(1)
                     If TypeOf c Is ComboBox Then CType(c, ComboBox).SelectedIndex = CInt(value)
                     If TypeOf c Is CheckBox Then CType(c, CheckBox).Checked = CBool(value)
                     If TypeOf c Is TextBox Then c.Text = value
                 Next
                 Dim r As frmCPLogAll = Press(f, button)
                 Assert.Equal(rows, String.Join("|", Shows(r, table, column)))
                 r.Close()
                 f.Close()
             End Sub)
    End Sub

    ' The report shows the texts the button set (title, date range, captions) in its text objects
    ' and this computer's IPv4 address, set by InitStart, as its HIP parameter; the invoice report
    ' after it shows only its own captions.
    <Fact>
    Public Sub R1_ParkingLog_ShowsCaptionsAndAddress()
        Seed()
        gLocalIP = Nothing
        OnUi(Sub()
                 Main.InitStart()
                 gParkName = "測試停車場"
                 Dim f As frmSelectLog = OpenSelectLog()
                 f.ComboBox1.SelectedIndex = 1
                 f.TextBox4.Text = "20"
                 Dim r As frmCPLogAll = Press(f, "Button1")
                 Dim t As String = Texts(r)
                 Assert.Contains("測試停車場-查詢停車紀錄明細日報表", t)
                 Assert.Contains("日期區間：" & D1.Date & " ~ " & D2.Date, t)
                 Assert.Contains("停車模式：計時制", t)
                 Assert.Contains("繳費金額大於：20", t)
                 Assert.Contains("HIP = " & JLGetIP(), t)
                 Assert.Matches("HIP = \d+\.\d+\.\d+\.\d+", t)
                 r.Close()
                 r = Press(f, "Button6")
                 Assert.Contains("發票序號區間：", Texts(r))
                 Assert.DoesNotContain("停車模式", Texts(r))
                 r.Close()
                 f.Close()
             End Sub)
    End Sub

    ' R2: Button30 writes the billing rows of the date range to a text file beside the program.
    <Fact>
    Public Sub R2_BillingTextFile_HoldsTheRangesRows()
        Seed()
        Dim file As String = IO.Path.Combine(Application.StartupPath, "Billing_20240310_20240312.txt")
        If IO.File.Exists(file) Then IO.File.Delete(file)
        OnUi(Sub()
                 Dim f As frmSelectLog = OpenSelectLog()
                 f.Button30.PerformClick()
                 f.Close()
             End Sub)
        Dim lines() As String = IO.File.ReadAllLines(file)
        IO.File.Delete(file)
        Assert.Equal({"2024/03/11 09:30:00" & vbTab & "B1" & vbTab & "150"}, lines)
    End Sub

    ' frmSelectLog from frmMain's menu, its date pickers (pairs from, to) on the test's days.
    Private Function OpenSelectLog() As frmSelectLog
        Dim f As frmSelectLog = OpenFromMenu(Main.SelectLogToolStripMenuItem, Function() Global.ZenveNo.My.MyProject.Forms.frmSelectLog)
        For i As Integer = 1 To 16
            CType(f.Controls.Find("DateTimePicker" & i, True)(0), DateTimePicker).Value = If(i Mod 2 = 1, D1, D2)
        Next
        f.TextBox3.Text = "AB00000010"
        f.TextBox5.Text = "AB00000020"
        Return f
    End Function

    ' Presses a report button, on its tab as a user does. It opens frmCPLogAll as an MDI child of frmMain; the main window is
    ' closed by the licence check, and under Mono a child of a hidden parent never loads, so a
    ' new instance is shown on its own: its Load reads the report kind and values the button set.
    Private Function Press(ByVal f As frmSelectLog, ByVal button As String) As frmCPLogAll
        TestProgram.Press(CType(f.Controls.Find(button, True)(0), Button))
        Return ShowAlone(Function() Global.ZenveNo.My.MyProject.Forms.frmCPLogAll)
    End Function

    Private Function Grids(ByVal r As frmCPLogAll) As List(Of DataGridView)
        Return r.CrystalReportViewer1.Controls.Cast(Of Control).SelectMany(Function(c) c.Controls.OfType(Of DataGridView)()).ToList()
    End Function

    ' A column of the rows the viewer shows for a table.
    Private Function Shows(ByVal r As frmCPLogAll, ByVal table As String, ByVal column As String) As String()
        Dim grid As DataGridView = Grids(r).FirstOrDefault(Function(g) g.Name = table)
        If grid Is Nothing Then Return New String() {}
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(x) Convert.ToString(x.Cells(column).Value)).ToArray()
    End Function

    Private Function Texts(ByVal r As frmCPLogAll) As String
        Return r.CrystalReportViewer1.Controls.OfType(Of Label)().Single().Text
    End Function

    Private Shared Sub Insert(ByVal table As String, ByVal columns As String, ByVal ParamArray values() As Object)
        Execute("INSERT INTO " & table & " (" & columns & ") VALUES (" & String.Join(", ", Enumerable.Range(0, values.Length).Select(Function(i) "@p" & i)) & ")", values)
    End Sub

    ' Rows for every report: in the range 2024/03/10 ~ 2024/03/12 unless said "out".
    Private Shared Sub Seed()
        For Each t In {"FinalData", "FinalCheck", "MemberLog", "UserData", "UserInfo", "CoinLog", "CoinLog3", "UnLegal", "InsertCoinLog", "InsertCoinLog3",
                       "SupplyCoinLog", "InvoiceData", "PaperMoneyLog", "PaperMoneyLog3", "DisCountLog", "TokenMoneyLog", "DisCountLog_Net", "EInvoiceLog",
                       "EInvoice_ErrLog", "EInvoiceInfo", "CalBilling"}
            Execute("DELETE FROM " & t)
        Next
        Dim fd As String = "UserID, ParkMode, LogInTime, LogOutTime, UseTime, Pay, Remark"
        Insert("FinalData", fd, "A1", "計時制", #3/10/2024 7:30:00 AM#, #3/10/2024 8:00:00 AM#, 30, 40, "")
        Insert("FinalData", fd, "A2", "月租制", #3/12/2024 9:10:00 AM#, #3/12/2024 11:00:00 PM#, 830, 0, "")
        Insert("FinalData", fd, "A3", "計時制", #3/12/2024 10:00:00 AM#, #3/12/2024 12:30:00 PM#, 150, 60, "遞補資料")
        Insert("FinalData", fd, "A4", "計時制", #3/13/2024 9:00:00 AM#, #3/13/2024 10:00:00 AM#, 60, 30, "")                  ' out
        Insert("FinalCheck", "CheckTime, CheckMode, TotalPay", #3/10/2024 11:00:00 PM#, "日結", 1000)
        Insert("FinalCheck", "CheckTime, CheckMode, TotalPay", #3/12/2024 3:00:00 PM#, "交班", 500)
        Insert("FinalCheck", "CheckTime, CheckMode, TotalPay", #3/9/2024 11:00:00 PM#, "日結", 900)                          ' out
        Dim ml As String = "UserID, LogTime, LogMode"
        Insert("MemberLog", ml, "M1", #3/10/2024 8:00:00 AM#, "LogIn")
        Insert("MemberLog", ml, "M1", #3/10/2024 9:00:00 AM#, "LogOut")
        Insert("MemberLog", ml, "M2", #3/11/2024 8:00:00 AM#, "LogIn")
        Insert("MemberLog", ml, "M2", #3/12/2024 11:00:00 PM#, "LogIn")
        Insert("MemberLog", ml, "M1", #3/13/2024 10:00:00 AM#, "LogIn")                                                    ' out
        Insert("UserData", "UserID, LogInTime, ParkMode, CarExit, CheckDone", "U2", #3/11/2024 8:00:00 AM#, "計時制", False, False)
        Insert("UserData", "UserID, LogInTime, ParkMode, CarExit, CheckDone", "U1", #3/10/2024 8:00:00 AM#, "月租制", False, False)
        Insert("UserInfo", "UserID, TenancyEnd, TenancyMoney, LogIn, TenancyEnable", "V2", #12/31/2024#, 0, False, True)
        Insert("UserInfo", "UserID, TenancyEnd, TenancyMoney, LogIn, TenancyEnable", "V1", #6/30/2024#, 0, True, True)
        Dim coin As String = "LogTime, OperName, UserID, TotalCoin"
        Insert("CoinLog", coin, #3/11/2024 10:00:00 AM#, "管理員", "C1", 50)
        Insert("CoinLog", coin, #3/13/2024 10:00:00 AM#, "管理員", "C2", 50)                                                ' out
        Insert("CoinLog3", coin, #3/11/2024 10:00:00 AM#, "管理員", "C3", 50)
        Insert("UnLegal", "LogTime, UserID", #3/12/2024 8:00:00 PM#, "L1")
        Insert("UnLegal", "LogTime, UserID", #3/9/2024 8:00:00 PM#, "L2")                                                  ' out
        Insert("InsertCoinLog", "LogTime, InsertMode, UserID, TotalCoin", #3/10/2024 10:00:00 AM#, "自動", "I1", 10)
        Insert("InsertCoinLog", "LogTime, InsertMode, UserID, TotalCoin", #3/11/2024 10:00:00 AM#, "手動", "I2", 20)
        Insert("InsertCoinLog3", "LogTime, InsertMode, UserID, TotalCoin", #3/11/2024 10:00:00 AM#, "自動", "I3", 30)
        Insert("SupplyCoinLog", "LogTime, SupplyMode, TotalCoin", #3/11/2024 10:00:00 AM#, "自動", 500)
        Insert("SupplyCoinLog", "LogTime, SupplyMode, TotalCoin", #3/13/2024 10:00:00 AM#, "自動", 700)                     ' out
        Dim inv As String = "InvoiceSN, InvoiceDate, InvoiceMoney"
        Insert("InvoiceData", inv, "AB00000010", #3/10/2024 9:00:00 AM#, 100)
        Insert("InvoiceData", inv, "AB00000015", #3/12/2024 9:00:00 AM#, 50)
        Insert("InvoiceData", inv, "AB00000021", #3/12/2024 10:00:00 AM#, 70)
        Insert("InvoiceData", inv, "AB00000005", #3/13/2024 9:00:00 AM#, 30)                                               ' out
        Insert("PaperMoneyLog", "LogTime, UserID, Money", #3/10/2024 9:00:00 AM#, "P1", 100)
        Insert("PaperMoneyLog", "LogTime, UserID, Money", #3/11/2024 9:00:00 AM#, "P2", 500)
        Insert("PaperMoneyLog3", "LogTime, UserID, Money", #3/11/2024 9:00:00 AM#, "Q3", 100)
        Insert("DisCountLog", "LogTime, UserID, DisCountHour", #3/11/2024 9:00:00 AM#, "D1", 2)
        Insert("TokenMoneyLog", "LogTime, UserID, Money", #3/11/2024 9:00:00 AM#, "K1", 80)
        Insert("TokenMoneyLog", "LogTime, UserID, Money", #3/14/2024 9:00:00 AM#, "K2", 90)                                 ' out
        Insert("DisCountLog_Net", "LogTime, CustomerCode, DisCountHour", #3/10/2024 9:00:00 AM#, "S01", 1)
        Insert("DisCountLog_Net", "LogTime, CustomerCode, DisCountHour", #3/11/2024 9:00:00 AM#, "T01", 2)
        Dim ei As String = "ParkID, MachineID, UID, InvoiceSN, InvoiceDate, InvoiceMoney, BuyerIdentifier, DonateMark, PrintMark, RandomNumber, CarrierType, CarrierId1, CarrierId2, NPOBAN, PrintState, TransferDone, Reserve1, Reserve2"
        Insert("EInvoiceLog", ei, "P01", "1", "X1", "EA00000001", #3/10/2024 9:00:00 AM#, 100, "", "0", "Y", "1234", "", "", "", "", 0, False, "", "")
        Insert("EInvoiceLog", ei, "P01", "1", "X2", "EA00000002", #3/12/2024 9:00:00 PM#, 200, "", "0", "Y", "1234", "", "", "", "", 0, False, "", "")
        Insert("EInvoiceLog", ei, "P01", "1", "X3", "EA00000003", #4/1/2024 9:00:00 AM#, 400, "", "0", "Y", "1234", "", "", "", "", 0, False, "", "")     ' out
        Insert("EInvoice_ErrLog", "LogTime, MachineID, UID, InvoiceMoney, DataString, RePrintFlag", #3/11/2024 9:00:00 AM#, "1", "E1", 100, "x", False)
        Dim track As String = "ParkID, MonthMark, IssueMark, EI_SN_Start, EI_SN_End, EI_SN_Count, IsDisable, Reserve1, Reserve2"
        Insert("EInvoiceInfo", track, "P01", "99902", 1, "00000000", "00000049", 50, False, "", "")
        Insert("EInvoiceInfo", track, "P01", "10002", 1, "00000000", "00000049", 50, False, "", "")                     ' an old period
        Insert("CalBilling", "BillTime, UserID, Money", #3/11/2024 9:30:00 AM#, "B1", 150)
        Insert("CalBilling", "BillTime, UserID, Money", #3/14/2024 9:30:00 AM#, "B2", 250)                                 ' out
    End Sub
End Class
