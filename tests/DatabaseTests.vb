Imports System.Data.SqlClient
Imports ZenveNo

' MOD1 and MOD5's database routines in Module1, against the database stand-in.
Public Class DatabaseTests
    Public Sub New()
        TestProgram.Start()
    End Sub

    ' GetMemberInSpace counts the members logged in whose tenancy ended at most five days ago.
    <Fact>
    Public Sub MOD1_GetMemberInSpace_CountsMembersIn()
        Execute("DELETE FROM UserInfo")
        Dim sql As String = "INSERT INTO UserInfo (UserID, LogIn, TenancyEnd, TenancyMoney, TenancyEnable) VALUES (@p0, @p1, @p2, 0, 1)"
        Execute(sql, "A1", True, Now.AddDays(30))
        Execute(sql, "A2", True, Now.AddDays(-4))
        Execute(sql, "A3", True, Now.AddDays(-6))
        Execute(sql, "A4", False, Now.AddDays(30))
        GetMemberInSpace()
        Assert.Equal(2, gSQLMemberInCount)
        Assert.Equal(2, CarSpaceInfo(2))
    End Sub

    ' AddSurplusData writes the free spaces (total less normal and member use) with the time.
    <Fact>
    Public Sub MOD1_AddSurplusData_WritesFreeSpaces()
        Execute("DELETE FROM SurplusData")
        CarSpaceInfo(0) = 100 : CarSpaceInfo(1) = 30 : CarSpaceInfo(2) = 12
        AddSurplusData()
        Assert.Equal(58, CInt(Scalar("SELECT SurplusSpace FROM SurplusData")))
        Assert.Equal(Now.ToString("yyyy/MM/dd"), CDate(Scalar("SELECT LogTime FROM SurplusData")).ToString("yyyy/MM/dd"))
    End Sub

    ' Add_MC_Data makes the 64 lock-unit seats MC01..MC64; Load_MC_Data reads their entry times
    ' back into gMC_Login_Time by seat number.
    <Fact>
    Public Sub MOD5_Add_MC_Data_ThenLoad_MC_Data()
        Execute("DELETE FROM UserData WHERE UserID LIKE 'MC%'")
        Add_MC_Data()
        Assert.Equal(64, CInt(Scalar("SELECT COUNT(*) FROM UserData WHERE UserID LIKE 'MC%'")))
        Execute("UPDATE UserData SET LogInTime = @p0 WHERE UserID IN ('MC05', 'MC64')", New Date(2026, 3, 4, 5, 6, 7))
        Load_MC_Data()
        Assert.Equal("2000-01-01 00:00:00", gMC_Login_Time(1))
        Assert.Equal("2026-03-04 05:06:07", gMC_Login_Time(5))
        Assert.Equal("2026-03-04 05:06:07", gMC_Login_Time(64))
    End Sub

    ' Add_WaWa_QRCode_Detail stores the member's encrypted QR code and returns it.
    <Fact>
    Public Sub MOD5_Add_WaWa_QRCode_Detail_WritesItsRow()
        Dim code As String = Add_WaWa_QRCode_Detail("P001", "U123")
        Assert.NotEqual("", code)
        Assert.Equal(code, CStr(Scalar("SELECT QRCode FROM WaWa_QRCode_Detail WHERE UserID = 'U123'")))
    End Sub

    ' A statement the database refuses reaches the program as a SqlException.
    <Fact>
    Public Sub BadStatement_RaisesSqlException()
        Assert.Throws(Of SqlException)(Sub() Scalar("SELECT NoSuchColumn FROM CarSpace"))
    End Sub
End Class
