Public Class frmMain

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The language comes from the current culture (kernel32's GetSystemDefaultLangID is
        ' Windows only); 1028 (zh-TW) gives "CHT".
        CheckLanguage(System.Globalization.CultureInfo.CurrentCulture.LCID)
        ' EventLog.WriteEntry throws without a Source, and CheckKeyPro and the routines log there.
        EvLog.Source = "ZenveNo"
        EvLog_LS.Source = "ZenveNo_LS"

        ' Without a valid licence the program ends, as CheckKeyPro's messages say.
        CheckKeyPro()
        If gHasKeyPro = False Then
            Me.Close()
            Exit Sub
        End If
        InitStart()
        ReadParam()
        ReLoadStore()
    End Sub

    ' Reads the settings into the program's globals; the settings screens call it after each save.
    Public Sub InitStart()
        gConnectString = My.Settings.CDConnectionString
        ' SqlConnection1 stays open for the forms that run their own SQL on it (frmSpecialDay).
        Try
            If SqlConnection1.State <> ConnectionState.Open Then
                SqlConnection1.ConnectionString = gConnectString
                SqlConnection1.Open()
            End If
        Catch ex As Exception
            EvLog.WriteEntry("InitStart SqlConnection1 Error = " & ex.Message.ToString)
        End Try
    End Sub

    ' Reloads the fee table (DayMoney, one row per WeekDayValue) into the fee globals.
    Public Sub ReadParam()
        Dim table As New DataSet1.DayMoneyDataTable
        Dim adapter As New DataSet1TableAdapters.DayMoneyTableAdapter
        adapter.Fill(table)
        For Each row As DataSet1.DayMoneyRow In table
            Dim d As Integer = row.WeekDayValue
            gDayMoney(d) = Val(row("DayM").ToString)
            gSpecialFirstHour(d) = Val(row("FirstHorse").ToString)
            gOneDayMaxMoney(d) = Val(row("LimitMoney").ToString)
            For h As Integer = 0 To 23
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
        StoreKeyProSN_List.Clear()
        For Each row As DataSet1.AllowKeySNRow In table
            If row.IsDisable = False Then StoreKeyProSN_List(row.KeySN) = row("StoreName").ToString
        Next
    End Sub

    ' Opens a form of the menu inside the main window.
    Private Sub ShowChild(ByVal f As Form)
        f.MdiParent = Me
        f.Show()
        f.Activate()
    End Sub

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

    Private Sub VIPToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VIPToolStripMenuItem.Click
        ShowChild(frmVIP)
    End Sub
End Class
