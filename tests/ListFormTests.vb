Imports ZenveNo

' The list forms, each opened from frmMain's menu and saved against the database stand-in.
Public Class ListFormTests
    Public Sub New()
        TestProgram.Start()
        Shown.Clear()
        Answers.Clear()
    End Sub

    ' M1: the fee table shows its rows; "set all hours" fills the 24 hour boxes of the current
    ' row; a typed fee is saved and frmMain.ReadParam puts the table in the fee globals.
    <Fact>
    Public Sub M1_FeeTable_SetAllHoursAndSave()
        Execute("DELETE FROM DayMoney")
        For d As Integer = 0 To 1
            Execute("INSERT INTO DayMoney (WeekDayValue, WeekDayName, DayM, FirstHorse, LimitMoney, H00, H17) VALUES (@p0, @p1, 100, 20, 300, 10, 10)", d, "D" & d)
        Next
        OnUi(Sub()
                 Dim f As frmMoney = OpenFromMenu(Main.MoneyToolStripMenuItem, Function() Global.ZenveNo.My.MyProject.Forms.frmMoney)
                 Assert.Equal(2, f.DataSet1.DayMoney.Count)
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
        Assert.Equal(100D, CDec(Scalar("SELECT DayM FROM DayMoney WHERE WeekDayValue = 0")))
        Assert.Equal(120D, gDayMoney(1))
        Assert.Equal(10D, gTimeMoney(0, 17))
        Assert.Equal(300D, gOneDayMaxMoney(1))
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
                 AddNew(f.BindingNavigatorAddNewItem, f.AllowKeySNBindingSource)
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
                 AddNew(f.BindingNavigatorAddNewItem, f.AllowKeySNBindingSource)
                 SetCurrent(f.AllowKeySNBindingSource, "KeySN", "P9", "StoreName", "Shop", "Description", "d", "IsDisable", True)
                 f.AllowKeySNBindingNavigatorSaveItem.PerformClick()
                 f.Close()
             End Sub)
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM AllowKeySN WHERE KeySN = 'P9' AND StoreName = 'Shop' AND IsDisable = 1")))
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

    ' I1: car-park info is edited in the grid and saved.
    <Fact>
    Public Sub I1_ParkInfo_EditAndSave()
        Execute("DELETE FROM ParkInfo")
        Execute("INSERT INTO ParkInfo VALUES ('P01', 'Park', 'Owner', 'Area', '25.0', '121.5', 'Loc', '02', '24h', 'hour')")
        OnUi(Sub()
                 Dim f As frmParkInfo = OpenFromMenu(Main.ParkInfoToolStripMenuItem, Function() Global.ZenveNo.My.MyProject.Forms.frmParkInfo)
                 Assert.Equal(1, f.DataSet1.ParkInfo.Count)
                 SetCurrent(f.ParkInfoBindingSource, "ParkName", "新停車場", "Telephone", "03")
                 f.ParkInfoBindingNavigatorSaveItem.PerformClick()
                 f.Close()
             End Sub)
        Assert.Equal("資料已成功儲存", Shown.Single())
        Assert.Equal("新停車場", Scalar("SELECT ParkName FROM ParkInfo WHERE ParkID = 'P01'"))
    End Sub

    ' C1: a plate is added through the edit boxes and another deleted, then saved.
    <Fact>
    Public Sub C1_PlateList_AddDeleteSave()
        Execute("DELETE FROM PlateControlList")
        Execute("INSERT INTO PlateControlList (PlateNum, ControlMode, UnitName) VALUES ('OLD-0001', 0, 'U')")
        OnUi(Sub()
                 Dim f As frmPlateControlList = OpenFromMenu(Main.PlateControlListToolStripMenuItem, Function() Global.ZenveNo.My.MyProject.Forms.frmPlateControlList)
                 f.BindingNavigatorDeleteItem.PerformClick()
                 AddNew(f.BindingNavigatorAddNewItem, f.PlateControlListBindingSource)
                 Type(f.PlateNumTextBox, "ABC-1234")
                 Type(f.ControlModeCheckBox, True)
                 Type(f.UnitNameTextBox, "A棟")
                 f.PlateControlListBindingNavigatorSaveItem.PerformClick()
                 f.Close()
             End Sub)
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM PlateControlList WHERE PlateNum = 'OLD-0001'")))
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM PlateControlList WHERE PlateNum = 'ABC-1234' AND ControlMode = 1 AND UnitName = 'A棟'")))
    End Sub

    ' E1: a track added with the navigator gets the car park's ID, not disabled and empty reserves
    ' when its row is entered, and saves.
    <Fact>
    Public Sub E1_InvoiceTrack_DefaultsAndSave()
        Execute("DELETE FROM EInvoiceInfo")
        gParkID = "PK7"
        OnUi(Sub()
                 Dim f As frmEInvoiceInfo = OpenFromMenu(Main.EInvoiceInfoToolStripMenuItem, Function() Global.ZenveNo.My.MyProject.Forms.frmEInvoiceInfo)
                 AddNew(f.BindingNavigatorAddNewItem, f.EInvoiceInfo1BindingSource)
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

    ' V1: with no card reader port set, reading a card only says so.
    <Fact>
    Public Sub V1_CardRead_NoPortSet()
        gReaderComNum = ""
        OnUi(Sub()
                 Dim f As frmVIP = OpenFromMenu(Main.VIPToolStripMenuItem, Function() Global.ZenveNo.My.MyProject.Forms.frmVIP)
                 f.Button1.PerformClick()
                 f.Close()
             End Sub)
        Assert.True(Shown.Count = 1, String.Join("|", Shown))
        Assert.Equal("沒有設定讀卡機連接埠..", Shown(0))
    End Sub
End Class
