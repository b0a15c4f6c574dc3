Imports System.Reflection
Imports ZenveNo

' The list forms, each opened from frmMain's menu and saved against the database stand-in.
Public Class ListFormTests
    Public Sub New()
        TestProgram.Start()
        Shown.Clear()
        Answers.Clear()
    End Sub

    ' M1: the fee table of a new database shows its eight days; "set all hours" fills the 24 hour
    ' boxes of the current row; they and a typed fee are saved and frmMain.ReadParam puts the table
    ' in the fee globals.
    <Fact>
    Public Sub M1_FeeTable_SetAllHoursAndSave()
        OnUi(Sub()
                 Dim f As frmMoney = OpenFromMenu(Main.MoneyToolStripMenuItem, Function() Global.ZenveNo.My.MyProject.Forms.frmMoney)
                 Assert.Equal(8, f.DataSet1.DayMoney.Count)
                 f.BindingSource1.Position = 1
                 f.TextBox1.Text = "35abc"
                 f.Button1.PerformClick()
                 Assert.Equal(24, f.Controls.Find("H00TextBox", True).Length + Enumerable.Range(1, 23).Count(Function(h) CType(f.Controls.Find("H" & h.ToString("00") & "TextBox", True)(0), TextBox).Text = "35"))
                 Type(f.DayMTextBox, "120")
                 f.UserTBindingNavigatorSaveItem.PerformClick()
                 f.Close()
             End Sub)
        Assert.Equal("儲存成功!!", Shown.Single())
        Assert.Equal(120D, CDec(Scalar("SELECT DayM FROM DayMoney WHERE WeekDayValue = 1")))
        Assert.Equal(35D, CDec(Scalar("SELECT H05 FROM DayMoney WHERE WeekDayValue = 1")))
        Assert.Equal(0D, CDec(Scalar("SELECT DayM FROM DayMoney WHERE WeekDayValue = 0")))
        Assert.Equal(120D, gDayMoney(1))
        Assert.Equal(35D, gTimeMoney(1, 23))
        Assert.Equal(0D, gTimeMoney(7, 23))
    End Sub

    ' T1: partner-store keys are added, edited and deleted and saved; the main window reloads the
    ' keys that are not disabled (frmMain.ReLoadStore), also from the reload button.
    <Fact>
    Public Sub T1_StoreKeys_SaveAndReload()
        Execute("DELETE FROM AllowKeySN")
        Execute("INSERT INTO AllowKeySN (KeySN, StoreName, IsDisable) VALUES ('K1', 'Old', 0)")
        Execute("INSERT INTO AllowKeySN (KeySN, StoreName, IsDisable) VALUES ('K2', 'Gone', 0)")
        OnUi(Sub()
                 Dim f As frmStore = OpenFromMenu(Main.StoreToolStripMenuItem, Function() Global.ZenveNo.My.MyProject.Forms.frmStore)
                 Assert.Equal(2, f.DataSet1.AllowKeySN.Count)
                 f.AllowKeySNBindingSource.Position = 0
                 SetCurrent(f.AllowKeySNBindingSource, "StoreName", "Edited")
                 f.AllowKeySNBindingSource.Position = 1
                 f.BindingNavigatorDeleteItem.PerformClick()
                 f.BindingNavigatorAddNewItem.PerformClick()
                 SetCurrent(f.AllowKeySNBindingSource, "KeySN", "K3", "StoreName", "Off", "IsDisable", True)
                 f.AllowKeySNBindingNavigatorSaveItem.PerformClick()
                 f.Close()
             End Sub)
        Assert.Equal("儲存成功!!", Shown.Single())
        Assert.Equal("Edited", Scalar("SELECT StoreName FROM AllowKeySN WHERE KeySN = 'K1'"))
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM AllowKeySN WHERE KeySN = 'K2'")))
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM AllowKeySN WHERE KeySN = 'K3' AND IsDisable = 1")))
        Assert.Equal("Edited", StoreKeyProSN_List("K1"))
        Assert.False(StoreKeyProSN_List.ContainsKey("K3"))

        Execute("UPDATE AllowKeySN SET IsDisable = 0 WHERE KeySN = 'K3'")
        OnUi(Sub()
                 Dim f As frmStore = OpenFromMenu(Main.StoreToolStripMenuItem, Function() Global.ZenveNo.My.MyProject.Forms.frmStore)
                 f.ToolStripButton1.PerformClick()
                 f.Close()
             End Sub)
        Assert.Equal("Off", StoreKeyProSN_List("K3"))
    End Sub

    ' K1: the partner permission list saves an added row with its disabled flag.
    <Fact>
    Public Sub K1_PermissionList_Save()
        Execute("DELETE FROM AllowKeySN")
        OnUi(Sub()
                 Dim f As frmAllowKeySN = OpenFromMenu(Main.AllowKeySNToolStripMenuItem, Function() Global.ZenveNo.My.MyProject.Forms.frmAllowKeySN)
                 f.BindingNavigatorAddNewItem.PerformClick()
                 SetCurrent(f.AllowKeySNBindingSource, "KeySN", "P9", "StoreName", "Shop", "Description", "d", "IsDisable", True)
                 f.AllowKeySNBindingNavigatorSaveItem.PerformClick()
                 f.Close()
             End Sub)
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM AllowKeySN WHERE KeySN = 'P9' AND StoreName = 'Shop' AND IsDisable = 1")))
    End Sub

    ' D1: special days imported from a file show after the refill; one is edited, another
    ' deleted, a third added and saved; the export writes the saved days, one per line.
    <Fact>
    Public Sub D1_SpecialDays_ImportEditSaveExport()
        Execute("DELETE FROM SpecialDay")
        Dim import As String = IO.Path.Combine(IO.Path.GetTempPath(), "spday-in.txt")
        Dim export As String = IO.Path.Combine(IO.Path.GetTempPath(), "spday-out.txt")
        IO.File.WriteAllLines(import, {"2027/01/01" & vbTab & "元旦", "2027/02/16" & vbTab & "春節"})
        IO.File.Delete(export)
        OnUi(Sub()
                 Dim f As frmSpecialDay = OpenFromMenu(Main.SpecialDayToolStripMenuItem, Function() Global.ZenveNo.My.MyProject.Forms.frmSpecialDay)
                 FileDialogToAnswer = f.OpenFileDialog1 : FileToChoose = import : FilterToChoose = 2
                 f.ToolStripButton1.PerformClick()
                 Assert.Equal(2, f.SpecialDayDataGridView.RowCount)
                 f.SpecialDayBindingSource.Position = 0
                 Type(f.SpTxtTextBox, "新年")
                 f.SpecialDayBindingSource.Position = 1
                 f.BindingNavigatorDeleteItem.PerformClick()
                 f.BindingNavigatorAddNewItem.PerformClick()
                 Type(f.SpDateDateTimePicker, #4/4/2027#)
                 Type(f.SpTxtTextBox, "兒童節")
                 f.SpecialDayBindingNavigatorSaveItem.PerformClick()
                 FileDialogToAnswer = f.SaveFileDialog1 : FileToChoose = export : FilterToChoose = 1
                 f.ToolStripButton2.PerformClick()
                 f.Close()
             End Sub)
        Assert.Equal({"資料匯入完成", "儲存成功!!", "資料匯出完成"}, Shown)
        Dim days()() As String = IO.File.ReadAllLines(export).Select(Function(l) l.Split(","c)).ToArray()
        Assert.Equal({"新年", "兒童節"}, days.Select(Function(d) d(1)))
        Assert.Equal(#4/4/2027#, CDate(days(1)(0)).Date)
    End Sub

    ' D1's import: a line that fails asks what to do; Cancel stops the import with the rows before
    ' it kept, and a line with no separator is such a failure.
    <Fact>
    Public Sub D1_ImportBadLine_CancelKeepsEarlierRows()
        Execute("DELETE FROM SpecialDay")
        Dim import As String = IO.Path.Combine(IO.Path.GetTempPath(), "spday-bad.txt")
        IO.File.WriteAllLines(import, {"2027/03/01,A", "no separator here", "2027/03/03,C"})
        Answers.Enqueue(DialogResult.Cancel)
        OnUi(Sub()
                 Dim f As frmSpecialDay = OpenFromMenu(Main.SpecialDayToolStripMenuItem, Function() Global.ZenveNo.My.MyProject.Forms.frmSpecialDay)
                 FileDialogToAnswer = f.OpenFileDialog1 : FileToChoose = import : FilterToChoose = 1
                 f.ToolStripButton1.PerformClick()
                 f.Close()
             End Sub)
        Assert.True(Shown.Count = 2, String.Join("|", Shown))
        Assert.StartsWith("行:2 錯誤", Shown(0))
        Assert.Equal("資料作業已中斷", Shown(1))
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM SpecialDay")))
    End Sub

    ' I1: the car-park info row of a new database is edited in the grid and saved.
    <Fact>
    Public Sub I1_ParkInfo_EditAndSave()
        OnUi(Sub()
                 Dim f As frmParkInfo = OpenFromMenu(Main.ParkInfoToolStripMenuItem, Function() Global.ZenveNo.My.MyProject.Forms.frmParkInfo)
                 Assert.Equal(1, f.DataSet1.ParkInfo.Count)
                 SetCurrent(f.ParkInfoBindingSource, "ParkID", "P01", "ParkName", "新停車場", "Telephone", "03")
                 f.ParkInfoBindingNavigatorSaveItem.PerformClick()
                 f.Close()
             End Sub)
        Assert.Equal("資料已成功儲存", Shown.Single())
        Assert.Equal("新停車場", Scalar("SELECT ParkName FROM ParkInfo WHERE ParkID = 'P01'"))
    End Sub

    ' C1: two plates are added through the edit boxes and another deleted, then saved; the grid
    ' shows each row once.
    <Fact>
    Public Sub C1_PlateList_AddDeleteSave()
        Execute("DELETE FROM PlateControlList")
        Execute("INSERT INTO PlateControlList (PlateNum, ControlMode, UnitName) VALUES ('OLD-0001', 0, 'U')")
        OnUi(Sub()
                 Dim f As frmPlateControlList = OpenFromMenu(Main.PlateControlListToolStripMenuItem, Function() Global.ZenveNo.My.MyProject.Forms.frmPlateControlList)
                 f.BindingNavigatorDeleteItem.PerformClick()
                 For Each plate As String In {"ABC-1234", "XYZ-0002"}
                     f.BindingNavigatorAddNewItem.PerformClick()
                     Type(f.PlateNumTextBox, plate)
                     Type(f.ControlModeCheckBox, True)
                     Type(f.UnitNameTextBox, "A棟")
                 Next
                 f.PlateControlListBindingNavigatorSaveItem.PerformClick()
                 Assert.Equal(2, f.PlateControlListDataGridView.RowCount)
                 f.Close()
             End Sub)
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM PlateControlList WHERE PlateNum = 'OLD-0001'")))
        Assert.Equal(2, CInt(Scalar("SELECT COUNT(*) FROM PlateControlList WHERE PlateNum IN ('ABC-1234', 'XYZ-0002') AND ControlMode = 1 AND UnitName = 'A棟'")))
    End Sub

    ' E1: a track added with the navigator gets the car park's ID, not disabled and empty reserves
    ' when its row is entered, and saves.
    <Fact>
    Public Sub E1_InvoiceTrack_DefaultsAndSave()
        Execute("DELETE FROM EInvoiceInfo")
        gParkID = "PK7"
        OnUi(Sub()
                 Dim f As frmEInvoiceInfo = OpenFromMenu(Main.EInvoiceInfoToolStripMenuItem, Function() Global.ZenveNo.My.MyProject.Forms.frmEInvoiceInfo)
                 f.BindingNavigatorAddNewItem.PerformClick()
                 ' The user enters the new row.
                 f.EInvoiceInfo1DataGridView.CurrentCell = f.EInvoiceInfo1DataGridView.Rows(f.EInvoiceInfo1DataGridView.RowCount - 1).Cells(1)
                 Application.DoEvents()
                 Dim row As DataRowView = CType(f.EInvoiceInfo1BindingSource.Current, DataRowView)
                 Assert.Equal("PK7", row("ParkID"))
                 Assert.Equal(False, row("IsDisable"))
                 Assert.Equal("", row("Reserve1"))
                 SetCurrent(f.EInvoiceInfo1BindingSource, "MonthMark", "11512", "IssueMark", 1, "EI_SN_Start", "AB00000000", "EI_SN_End", "AB00000049", "EI_SN_Count", 50)
                 f.EInvoiceInfo1BindingNavigatorSaveItem.PerformClick()
                 f.Close()
             End Sub)
        Assert.Equal("字軌資料已儲存成功!", Shown.Single())
        Assert.Equal("PK7", Scalar("SELECT ParkID FROM EInvoiceInfo WHERE MonthMark = '11512'"))
    End Sub

    ' V1: a member added with the navigator gets the timer's defaults and is saved on confirm,
    ' once its ID is not taken; a second one is dropped on cancel; an edited member and a deleted
    ' one are saved with the list.
    <Fact>
    Public Sub V1_Members_AddConfirmCancelAndSave()
        Execute("DELETE FROM UserInfo")
        Execute("INSERT INTO UserInfo (UserID, UserName, TenancyStart, TenancyMoney, LogIn, TenancyEnable, In1) VALUES ('A1', 'Old', '2020/01/01 00:00:00', 500, 1, 1, '1901/01/01 08:00:00')")
        Execute("INSERT INTO UserInfo (UserID, UserName, TenancyMoney, LogIn, TenancyEnable) VALUES ('A2', 'Gone', 0, 0, 0)")
        OnUi(Sub()
                 Dim f As frmVIP = OpenFromMenu(Main.VIPToolStripMenuItem, Function() Global.ZenveNo.My.MyProject.Forms.frmVIP)
                 Assert.Equal(2, f.DataSet1.UserInfo.Count)
                 f.BindingNavigatorAddNewItem.PerformClick()
                 Wait(800)
                 ' A member ID already taken is refused, and the row stays open for a retry.
                 Type(f.UserIDTextBox, "A1")
                 f.Button10.PerformClick()
                 Assert.False(f.UserInfoBindingNavigator.Enabled)
                 Type(f.UserIDTextBox, "N1")
                 Type(f.UserNameTextBox, "New")
                 f.Button10.PerformClick()
                 Assert.True(f.UserInfoBindingNavigator.Enabled, String.Join("|", Shown))
                 f.BindingNavigatorAddNewItem.PerformClick()
                 Wait(800)
                 Type(f.UserIDTextBox, "N2")
                 f.Button9.PerformClick()
                 Assert.Equal(3, f.DataSet1.UserInfo.Count)
                 f.UserInfoBindingSource.Position = f.UserInfoBindingSource.Find("UserID", "A1")
                 f.ToolStripButton3.PerformClick()
                 Type(f.UserNameTextBox, "Edited")
                 f.Button10.PerformClick()
                 f.UserInfoBindingSource.Position = f.UserInfoBindingSource.Find("UserID", "A2")
                 f.BindingNavigatorDeleteItem.PerformClick()
                 f.UserInfoBindingNavigatorSaveItem.PerformClick()
                 f.Close()
             End Sub)
        Assert.True(Shown.Count = 2 AndAlso Shown(0).Contains("A1") AndAlso Shown(1) = "儲存成功!!", String.Join("|", Shown))
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM UserInfo WHERE UserID NOT IN ('A1', 'N1')")))
        Assert.Equal("Edited", Scalar("SELECT UserName FROM UserInfo WHERE UserID = 'A1'"))
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM UserInfo WHERE UserID = 'N1' AND UserName = 'New' AND LogIn = 0 AND TenancyEnable = 0 AND TenancyMoney = 0")))
        Assert.Equal(Today, CDate(Scalar("SELECT TenancyStart FROM UserInfo WHERE UserID = 'N1'")))
        Assert.Equal(#1/1/1901#, CDate(Scalar("SELECT In1 FROM UserInfo WHERE UserID = 'N1'")))
    End Sub

    ' V1's card read: the reader is a pseudo-terminal. What it sends fills the new member's ID,
    ' through frmVIP's DataReceived handler, and closes the "reading card" box. Mono's SerialPort
    ' never raises DataReceived, so the test raises it from a worker thread as .NET's port does.
    <Fact>
    Public Sub V1_CardRead_FillsMemberID()
        Dim reader As Integer = PseudoTerminal.Open(gReaderComNum)
        Execute("DELETE FROM UserInfo")
        Dim f As frmVIP = Nothing
        Dim box As frmMsg = Nothing
        Dim card As New Threading.Thread(Sub()
                                             Dim until As Date = Now.AddSeconds(20)
                                             Do Until (box IsNot Nothing AndAlso box.Visible) OrElse Now > until
                                                 Threading.Thread.Sleep(50)
                                             Loop
                                             Dim data() As Byte = Text.Encoding.ASCII.GetBytes("0106000012AB34CD" & vbCrLf)
                                             PseudoTerminal.write(reader, data, New IntPtr(data.Length))
                                             Try
                                                 GetType(frmVIP).GetMethod("SerialPort1_DataReceived", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f.SerialPort1, Nothing})
                                             Finally
                                                 ' A box left open would keep the test waiting: close it, and the test fails.
                                                 If box.Visible Then box.BeginInvoke(New MethodInvoker(AddressOf box.Close))
                                             End Try
                                         End Sub)
        OnUi(Sub()
                 f = OpenFromMenu(Main.VIPToolStripMenuItem, Function() Global.ZenveNo.My.MyProject.Forms.frmVIP)
                 f.BindingNavigatorAddNewItem.PerformClick()
                 Wait(800)
                 box = Global.ZenveNo.My.MyProject.Forms.frmMsg
                 card.Start()
                 f.Button1.PerformClick()
                 Assert.Equal("12AB34CD00", f.UserIDTextBox.Text)
                 Assert.Equal("12AB34CD00", CType(f.UserInfoBindingSource.Current, DataRowView)("UserID"))
                 f.Button9.PerformClick()
                 f.Close()
             End Sub)
        card.Join()
        PseudoTerminal.close(reader)
        Assert.True(Shown.Count = 0, String.Join("|", Shown))
    End Sub

    ' V1: with no card reader port set, or port 0, reading a card only says so.
    <Fact>
    Public Sub V1_CardRead_NoPortSet()
        OnUi(Sub()
                 Dim f As frmVIP = OpenFromMenu(Main.VIPToolStripMenuItem, Function() Global.ZenveNo.My.MyProject.Forms.frmVIP)
                 For Each port As String In {"", "0"}
                     gReaderComNum = port
                     f.Button1.PerformClick()
                 Next
                 f.Close()
             End Sub)
        Assert.Equal({"沒有設定讀卡機連接埠..", "沒有設定讀卡機連接埠.."}, Shown.ToArray())
    End Sub
End Class
