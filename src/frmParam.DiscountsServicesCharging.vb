' Event handlers on the parameter form that save operator-entered values into the executable's
' appSettings file, edit a discount-store table, and send commands for the unit selected in
' ComboBox7. Each settings handler opens the exe configuration, writes its keys, saves only the
' modified entries and refreshes the cached appSettings section. It then calls frmMain.InitStart
' so the rest of the program reads the new values, and any exception ends in a message box rather
' than propagating. Unit commands take one of two paths. With Text_CMC_Com empty they call frmMain
' local methods after a fixed-code check; otherwise they enqueue the result of SendCMC_Common on
' gCMC_Send_Queue. gCMC_ForceControl is shared state: Button45 adds the selected unit to it and
' Button43 removes it.
Imports System
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports CrystalDecisions
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Enterprise
Imports Emgu.CV
Imports Emgu.CV.Structure
Imports Emgu.CV.UI
Imports Emgu.CV.VideoSurveillance
Imports System.Drawing.Imaging


Partial Public Class frmParam
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves number/count pair 2 from TextBox158 and TextBox157; Button34 and Button35 repeat the
    ''' same steps for pairs 3 and 4 with their own text boxes.
    ''' </summary>
    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        Dim btn1 As Button = DirectCast(sender, Button)
        Dim xTag As String = btn1.Tag.ToString
        Dim ExeConfig As System.Configuration.Configuration = System.Configuration.ConfigurationManager.OpenExeConfiguration(System.Configuration.ConfigurationUserLevel.None)
        Try
            ' Removing before adding leaves each key holding only the new value, whether or not it
            ' already existed in the file.
            ExeConfig.AppSettings.Settings.Remove("Second_InvoiceNum2")
            ExeConfig.AppSettings.Settings.Remove("Second_InvoiceCount2")
            ExeConfig.AppSettings.Settings.Add("Second_InvoiceNum2", TextBox158.Text)
            ' The count is forced to a whole number: Val reads the leading numeric part and CInt
            ' rounds it, so "12abc" stores "12", "2.5" stores "2" (banker's rounding), and an
            ' empty box stores "0".
            ExeConfig.AppSettings.Settings.Add("Second_InvoiceCount2", CInt(Val(TextBox157.Text)).ToString)
            ' Modified writes back only changed entries. RefreshSection drops the cached
            ' appSettings so later reads see the file, and My.Settings.Reload discards in-memory
            ' setting values before InitStart runs.
            ExeConfig.Save(System.Configuration.ConfigurationSaveMode.Modified)
            System.Configuration.ConfigurationManager.RefreshSection("appSettings")
            My.Settings.Reload()
            frmMain.InitStart()
            MsgBox("第二發票號碼2  設定儲存成功!!", MsgBoxStyle.Exclamation, "成功")
        Catch ex As System.Exception
            ' A failure before Save leaves the file unchanged, while a failure in InitStart
            ' happens after the file is already written; both cases end here with only the
            ' exception text shown.
            MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation, "訊息提示")

        End Try

    End Sub

    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        Dim btn1 As Button = DirectCast(sender, Button)
        Dim xTag As String = btn1.Tag.ToString
        Dim ExeConfig As System.Configuration.Configuration = System.Configuration.ConfigurationManager.OpenExeConfiguration(System.Configuration.ConfigurationUserLevel.None)
        Try
            ExeConfig.AppSettings.Settings.Remove("Second_InvoiceNum3")
            ExeConfig.AppSettings.Settings.Remove("Second_InvoiceCount3")
            ExeConfig.AppSettings.Settings.Add("Second_InvoiceNum3", TextBox160.Text)
            ' Same whole-number rule as pair 2, e.g. "7.6" stores "8".
            ExeConfig.AppSettings.Settings.Add("Second_InvoiceCount3", CInt(Val(TextBox159.Text)).ToString)
            ExeConfig.Save(System.Configuration.ConfigurationSaveMode.Modified)
            System.Configuration.ConfigurationManager.RefreshSection("appSettings")
            My.Settings.Reload()
            frmMain.InitStart()
            MsgBox("第二發票號碼3  設定儲存成功!!", MsgBoxStyle.Exclamation, "成功")
        Catch ex As System.Exception
            MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation, "訊息提示")

        End Try
    End Sub

    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        Dim btn1 As Button = DirectCast(sender, Button)
        Dim xTag As String = btn1.Tag.ToString
        Dim ExeConfig As System.Configuration.Configuration = System.Configuration.ConfigurationManager.OpenExeConfiguration(System.Configuration.ConfigurationUserLevel.None)
        Try
            ExeConfig.AppSettings.Settings.Remove("Second_InvoiceNum4")
            ExeConfig.AppSettings.Settings.Remove("Second_InvoiceCount4")
            ExeConfig.AppSettings.Settings.Add("Second_InvoiceNum4", TextBox162.Text)
            ExeConfig.AppSettings.Settings.Add("Second_InvoiceCount4", CInt(Val(TextBox161.Text)).ToString)
            ExeConfig.Save(System.Configuration.ConfigurationSaveMode.Modified)
            System.Configuration.ConfigurationManager.RefreshSection("appSettings")
            My.Settings.Reload()
            frmMain.InitStart()
            MsgBox("第二發票號碼4  設定儲存成功!!", MsgBoxStyle.Exclamation, "成功")
        Catch ex As System.Exception
            MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation, "訊息提示")

        End Try
    End Sub

    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        Try
            ' Applies the same mutual exclusion as the CheckedChanged handlers before saving, so
            ' En_EInvoice_DisCount and En_EInvoice_DisCount_Mutile are never both written as True.
            ' Any error here is ignored so the save still runs.
            If Check_En_EDiscount.Checked Then Check_En_EDiscount_Mutile.Checked = False
        Catch ex As Exception

        End Try
        Try
            Dim ExeConfig As System.Configuration.Configuration = System.Configuration.ConfigurationManager.OpenExeConfiguration(System.Configuration.ConfigurationUserLevel.None)
            ExeConfig.AppSettings.Settings.Remove("En_EInvoice_DisCount")
            ExeConfig.AppSettings.Settings.Remove("EDisCount_Time_Unit")
            ExeConfig.AppSettings.Settings.Remove("EDisCount_Money_Unit")
            ExeConfig.AppSettings.Settings.Remove("EDisCount_Max_Unit")
            ExeConfig.AppSettings.Settings.Remove("En_EInvoice_DisCount_Mutile")
            ExeConfig.AppSettings.Settings.Add("En_EInvoice_DisCount", Check_En_EDiscount.Checked.ToString)
            ' The three unit values are stored as trimmed text without numeric parsing, so an
            ' empty or non-numeric entry is saved as it is.
            ExeConfig.AppSettings.Settings.Add("EDisCount_Time_Unit", Trim(Text_EDisCount_Time.Text))
            ExeConfig.AppSettings.Settings.Add("EDisCount_Money_Unit", Trim(Text_EDisCount_Money.Text))
            ExeConfig.AppSettings.Settings.Add("EDisCount_Max_Unit", Trim(Text_EDisCount_Max.Text))
            ExeConfig.AppSettings.Settings.Add("En_EInvoice_DisCount_Mutile", Check_En_EDiscount_Mutile.Checked.ToString)
            ExeConfig.Save(System.Configuration.ConfigurationSaveMode.Modified)
            System.Configuration.ConfigurationManager.RefreshSection("appSettings")
            My.Settings.Reload()
            frmMain.InitStart()
            MsgBox("電子發票特約折抵設定儲存成功!!", MsgBoxStyle.Exclamation, "成功")
        Catch ex As System.Exception
            MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation, "訊息提示")

        End Try

    End Sub

    Private Sub EIDiscount_StoreBindingNavigator_RefreshItems(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EIDiscount_StoreBindingNavigator.RefreshItems

    End Sub

    ''' <summary>
    ''' Validate pushes any pending control edit into the binding, and EndEdit commits the current
    ''' row to DataSet1.EIDiscount_Store. Update then writes the added, changed and deleted rows to
    ''' the database. Without the two earlier steps, the row being edited could be left out of the
    ''' update.
    ''' </summary>
    Private Sub EIDiscount_StoreBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EIDiscount_StoreBindingNavigatorSaveItem.Click
        Try
            Me.Validate()
            Me.EIDiscount_StoreBindingSource.EndEdit()
            Me.EIDiscount_StoreTableAdapter.Update(Me.DataSet1.EIDiscount_Store)
            ' Only CHT, CHS and EN produce a message; any other gLanguageMode value shows nothing,
            ' both here and in the Catch branch.
            Select Case gLanguageMode
                Case "CHT"
                    MsgBox("儲存成功!!", MsgBoxStyle.Information, "訊息提示")
                Case "CHS"
                    MsgBox("保存成功!!", MsgBoxStyle.Information, "信息提示")
                Case "EN"
                    MsgBox("Save Complete!!", MsgBoxStyle.Information, "Message")
            End Select
        Catch ex As Exception
            Select Case gLanguageMode
                Case "CHT"
                    MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation, "訊息提示")
                Case "CHS"
                    MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation, "信息提示")
                Case "EN"
                    MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation, "Message")
            End Select
        End Try


    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click

    End Sub

    Private Sub Check_En_EDiscount_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_En_EDiscount.CheckedChanged
        ' Clearing the other box raises its CheckedChanged, but that box is now False, so its
        ' handler changes nothing and the pair cannot loop.
        If Check_En_EDiscount.Checked Then Check_En_EDiscount_Mutile.Checked = False
    End Sub

    Private Sub Check_En_EDiscount_Mutile_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Check_En_EDiscount_Mutile.CheckedChanged
        ' Mirror of the rule above, so at most one of the two boxes is checked at a time.
        If Check_En_EDiscount_Mutile.Checked Then Check_En_EDiscount.Checked = False
    End Sub

    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click

        ' An empty Text_CMC_Com selects the local path, which requires the entered code; otherwise
        ' the ForceDown command is queued for the ComboBox7 unit with no code check.
        If Text_CMC_Com.Text = "" Then
            If TextBox165.Text = "9135" Then
                frmMain.Local_MC_Down(ComboBox7.Text)
                MsgBox("已將降下封包傳送至編號 " + ComboBox7.Text + " 的限制機構。", MsgBoxStyle.Information, "操作完成")
            Else
                MsgBox("安全密碼錯誤，請重新操作。", MsgBoxStyle.Exclamation, "操作錯誤")
            End If

        Else
            gCMC_Send_Queue.Enqueue(SendCMC_Common(ComboBox7.Text, "ForceDown"))
        End If
    End Sub

    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        ' Unlike the other command buttons, this one always takes the local path and does not look
        ' at Text_CMC_Com.
        If TextBox165.Text = "9135" Then
            frmMain.Local_MC_Up(ComboBox7.Text)
            MsgBox("已將手動進場封包傳送至編號 " + ComboBox7.Text + " 的限制機構。", MsgBoxStyle.Information, "操作完成")
        Else
            MsgBox("安全密碼錯誤，請重新操作。", MsgBoxStyle.Exclamation, "操作錯誤")
        End If
    End Sub

    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click

        Try
            Dim ExeConfig As System.Configuration.Configuration = System.Configuration.ConfigurationManager.OpenExeConfiguration(System.Configuration.ConfigurationUserLevel.None)

            ' Each key is removed and re-added, so these three keys are created if the file lacks
            ' them.
            ExeConfig.AppSettings.Settings.Remove("IsLocalEInvoice")
            ExeConfig.AppSettings.Settings.Add("IsLocalEInvoice", Check_IsLocalEInvoice.Checked.ToString)

            ExeConfig.AppSettings.Settings.Remove("AutoFinalCheck")
            ' Without CInt the fractional part is kept: "15s" stores "15", "1.5" stores "1.5", and
            ' an empty box stores "0".
            ExeConfig.AppSettings.Settings.Add("AutoFinalCheck", Val(Text_AutoFinalCheck.Text).ToString)

            ExeConfig.AppSettings.Settings.Remove("EnNonMemberPayLog")
            ExeConfig.AppSettings.Settings.Add("EnNonMemberPayLog", Check_EnNonMemberPayLog.Checked.ToString)

            ExeConfig.Save(System.Configuration.ConfigurationSaveMode.Modified)
            System.Configuration.ConfigurationManager.RefreshSection("appSettings")
            My.Settings.Reload()
            frmMain.InitStart()
            MsgBox("本地端電子發票/帳務 服務相關參數儲存成功!!", MsgBoxStyle.Exclamation, "成功")
        Catch ex As System.Exception
            MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation, "訊息提示")

        End Try

    End Sub

    Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click
        Try
            Dim ExeConfig As System.Configuration.Configuration = System.Configuration.ConfigurationManager.OpenExeConfiguration(System.Configuration.ConfigurationUserLevel.None)
            ' Item returns Nothing for a key absent from the file, so these assignments need the
            ' keys to exist already. A missing key raises an exception that ends in the Catch
            ' message. Because Save is never reached, none of the values assigned before it are
            ' written.
            ExeConfig.AppSettings.Settings.Item("IgnoreSN1").Value = Text_IgnoreSN1.Text
            ExeConfig.AppSettings.Settings.Item("IgnoreSN2").Value = Text_IgnoreSN2.Text
            ExeConfig.AppSettings.Settings.Item("IgnoreSN3").Value = Text_IgnoreSN3.Text
            ExeConfig.AppSettings.Settings.Item("IgnoreSN4").Value = Text_IgnoreSN4.Text
            ExeConfig.AppSettings.Settings.Item("IgnoreSN5").Value = Text_IgnoreSN5.Text
            ExeConfig.AppSettings.Settings.Item("CanDiscountUp").Value = Check_CanDiscountUp.Checked.ToString

            ExeConfig.Save(System.Configuration.ConfigurationSaveMode.Modified)
            System.Configuration.ConfigurationManager.RefreshSection("appSettings")

            frmMain.InitStart()
            MsgBox("特約相關設定儲存成功!!", MsgBoxStyle.Exclamation, "成功")
        Catch ex As Exception
            MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation, "訊息提示")

        End Try

    End Sub

    Private Sub Button41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click
        ' With Text_CMC_Com empty, this button and the next two do nothing; each queues a
        ' different command string for the ComboBox7 unit.
        If Text_CMC_Com.Text = "" Then
        Else
            gCMC_Send_Queue.Enqueue(SendCMC_Common(ComboBox7.Text, "ForceUp"))

        End If
    End Sub

    Private Sub Button42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click
        If Text_CMC_Com.Text = "" Then
        Else
            gCMC_Send_Queue.Enqueue(SendCMC_Common(ComboBox7.Text, "PayDown"))

        End If
    End Sub

    Private Sub Button43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button43.Click
        If Text_CMC_Com.Text = "" Then
        Else
            gCMC_Send_Queue.Enqueue(SendCMC_Common(ComboBox7.Text, "Normal"))
            ' Sending Normal also removes the unit from gCMC_ForceControl, undoing what Button45
            ' adds.
            If gCMC_ForceControl.Contains(ComboBox7.Text) Then gCMC_ForceControl.Remove(ComboBox7.Text)
        End If
    End Sub

    Private Sub Button44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button44.Click
        Try
            Dim ExeConfig As System.Configuration.Configuration = System.Configuration.ConfigurationManager.OpenExeConfiguration(System.Configuration.ConfigurationUserLevel.None)

            ' Same existing-key requirement as the IgnoreSN handler; the checkbox is stored as
            ' "True" or "False" and the four values as typed text.
            ExeConfig.AppSettings.Settings.Item("EnEVC_CarSpace_Charge").Value = Check_EnEVC_CarSpace_Charge.Checked.ToString

            ExeConfig.AppSettings.Settings.Item("EVC_MoneyUnit").Value = Text_EVC_MoneyUnit.Text
            ExeConfig.AppSettings.Settings.Item("EVC_TimeUnit").Value = Text_EVC_TimeUnit.Text
            ExeConfig.AppSettings.Settings.Item("EVC_MinUseTime").Value = Text_EVC_MinUseTime.Text
            ExeConfig.AppSettings.Settings.Item("EVC_Hour_Money").Value = Text_EVC_Hour_Money.Text
            ExeConfig.Save(System.Configuration.ConfigurationSaveMode.Modified)
            System.Configuration.ConfigurationManager.RefreshSection("appSettings")

            frmMain.InitStart()
            MsgBox("充電樁相關設定儲存成功!!", MsgBoxStyle.Exclamation, "成功")
        Catch ex As Exception
            MsgBox(ex.Message.ToString, MsgBoxStyle.Exclamation, "訊息提示")

        End Try

    End Sub

    Private Sub Button45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button45.Click
        ' The Contains check keeps a unit from being added twice; the value stored with it is
        ' always 0.
        If Not gCMC_ForceControl.Contains(ComboBox7.Text) Then gCMC_ForceControl.Add(ComboBox7.Text, 0)
    End Sub
End Class
