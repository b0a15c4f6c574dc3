' Saves the form's remote-connection, e-payment and FTP-monitor settings into the executable's
' appSettings, and writes IP descriptions to Service.ini. Each save handler opens the exe
' configuration, removes every key it owns, then re-adds it from the current control values. It
' then saves, refreshes the cached section, reloads My.Settings and calls frmMain.InitStart so the
' running program picks up the new values. The order matters: keys are changed only in memory
' until Save runs, and ConfigurationManager keeps serving cached values until RefreshSection is
' called. Errors are shown in a message box, except in the INI block, which ignores them.
Imports System.Data.SqlClient
Imports System.Configuration
Imports System.Management

Imports CrystalDecisions.CrystalReports.Engine
Imports System.Security.Cryptography


Partial Public Class frmParam
    Inherits Form


    ''' <summary>
    ''' Saves the thirty accepted-IP entries, the member-test warning flag, six lane values and two
    ''' feature flags to appSettings, then writes any non-empty IP descriptions to Service.ini. A
    ''' success message appears once the config save and InitStart complete, even if the INI step
    ''' fails.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        Try
            ' ConfigurationUserLevel.None opens the application's own .exe.config, not a per-user
            ' file, so the changes apply to every user of this install.
            Dim appSettings As Configuration = ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None)

            ' Each key is removed before it is re-added so that Add creates a fresh entry instead
            ' of combining with an existing value for the same key. Removing a key that is not
            ' present does nothing, so a config file missing some keys still saves cleanly.
            appSettings.AppSettings.Settings.Remove("AcceptIP1")
            appSettings.AppSettings.Settings.Remove("AcceptIP2")
            appSettings.AppSettings.Settings.Remove("AcceptIP3")
            appSettings.AppSettings.Settings.Remove("AcceptIP4")
            appSettings.AppSettings.Settings.Remove("AcceptIP5")
            appSettings.AppSettings.Settings.Remove("AcceptIP6")
            appSettings.AppSettings.Settings.Remove("AcceptIP7")
            appSettings.AppSettings.Settings.Remove("AcceptIP8")
            appSettings.AppSettings.Settings.Remove("AcceptIP9")
            appSettings.AppSettings.Settings.Remove("AcceptIP10")
            appSettings.AppSettings.Settings.Remove("AcceptIP11")
            appSettings.AppSettings.Settings.Remove("AcceptIP12")
            appSettings.AppSettings.Settings.Remove("AcceptIP13")
            appSettings.AppSettings.Settings.Remove("AcceptIP14")
            appSettings.AppSettings.Settings.Remove("AcceptIP15")

            appSettings.AppSettings.Settings.Remove("AcceptIP16")
            appSettings.AppSettings.Settings.Remove("AcceptIP17")
            appSettings.AppSettings.Settings.Remove("AcceptIP18")
            appSettings.AppSettings.Settings.Remove("AcceptIP19")
            appSettings.AppSettings.Settings.Remove("AcceptIP20")
            appSettings.AppSettings.Settings.Remove("AcceptIP21")
            appSettings.AppSettings.Settings.Remove("AcceptIP22")
            appSettings.AppSettings.Settings.Remove("AcceptIP23")
            appSettings.AppSettings.Settings.Remove("AcceptIP24")
            appSettings.AppSettings.Settings.Remove("AcceptIP25")


            appSettings.AppSettings.Settings.Remove("AcceptIP26")
            appSettings.AppSettings.Settings.Remove("AcceptIP27")
            appSettings.AppSettings.Settings.Remove("AcceptIP28")
            appSettings.AppSettings.Settings.Remove("AcceptIP29")
            appSettings.AppSettings.Settings.Remove("AcceptIP30")

            ' These non-IP keys are removed in the same pass because this handler also re-adds
            ' them below, so they are always rewritten together with the IP list.
            appSettings.AppSettings.Settings.Remove("EnMemberTestFailWarning")
            appSettings.AppSettings.Settings.Remove("Lane1")
            appSettings.AppSettings.Settings.Remove("Lane2")
            appSettings.AppSettings.Settings.Remove("Lane3")
            appSettings.AppSettings.Settings.Remove("Lane4")
            appSettings.AppSettings.Settings.Remove("Lane5")
            appSettings.AppSettings.Settings.Remove("Lane6")

            ' Both flags are stored as Boolean.ToString text ("True" or "False"), so anything
            ' reading them back must parse that form.
            appSettings.AppSettings.Settings.Remove("EnRemotePayCoin")

            appSettings.AppSettings.Settings.Remove("EnBrarerix_RTSS")

            '寫入新節點值
            appSettings.AppSettings.Settings.Add("AcceptIP1", Trim(TextBox29.Text))
            ' Key numbers map to text boxes with an offset of 28: AcceptIPn comes from
            ' TextBox(28+n), so AcceptIP1 is TextBox29, AcceptIP7 is TextBox35 and AcceptIP30 is
            ' TextBox58. Trim removes leading and trailing spaces. An empty box is still saved, as
            ' an empty value, so the key always exists after a save.
            appSettings.AppSettings.Settings.Add("AcceptIP2", Trim(TextBox30.Text))
            appSettings.AppSettings.Settings.Add("AcceptIP3", Trim(TextBox31.Text))
            appSettings.AppSettings.Settings.Add("AcceptIP4", Trim(TextBox32.Text))
            appSettings.AppSettings.Settings.Add("AcceptIP5", Trim(TextBox33.Text))
            appSettings.AppSettings.Settings.Add("AcceptIP6", Trim(TextBox34.Text))
            appSettings.AppSettings.Settings.Add("AcceptIP7", Trim(TextBox35.Text))
            appSettings.AppSettings.Settings.Add("AcceptIP8", Trim(TextBox36.Text))
            appSettings.AppSettings.Settings.Add("AcceptIP9", Trim(TextBox37.Text))
            appSettings.AppSettings.Settings.Add("AcceptIP10", Trim(TextBox38.Text))
            appSettings.AppSettings.Settings.Add("AcceptIP11", Trim(TextBox39.Text))
            appSettings.AppSettings.Settings.Add("AcceptIP12", Trim(TextBox40.Text))
            appSettings.AppSettings.Settings.Add("AcceptIP13", Trim(TextBox41.Text))
            appSettings.AppSettings.Settings.Add("AcceptIP14", Trim(TextBox42.Text))
            appSettings.AppSettings.Settings.Add("AcceptIP15", Trim(TextBox43.Text))

            appSettings.AppSettings.Settings.Add("AcceptIP16", Trim(TextBox44.Text))
            appSettings.AppSettings.Settings.Add("AcceptIP17", Trim(TextBox45.Text))
            appSettings.AppSettings.Settings.Add("AcceptIP18", Trim(TextBox46.Text))
            appSettings.AppSettings.Settings.Add("AcceptIP19", Trim(TextBox47.Text))
            appSettings.AppSettings.Settings.Add("AcceptIP20", Trim(TextBox48.Text))
            appSettings.AppSettings.Settings.Add("AcceptIP21", Trim(TextBox49.Text))
            appSettings.AppSettings.Settings.Add("AcceptIP22", Trim(TextBox50.Text))
            appSettings.AppSettings.Settings.Add("AcceptIP23", Trim(TextBox51.Text))
            appSettings.AppSettings.Settings.Add("AcceptIP24", Trim(TextBox52.Text))
            appSettings.AppSettings.Settings.Add("AcceptIP25", Trim(TextBox53.Text))

            appSettings.AppSettings.Settings.Add("AcceptIP26", Trim(TextBox54.Text))
            appSettings.AppSettings.Settings.Add("AcceptIP27", Trim(TextBox55.Text))
            appSettings.AppSettings.Settings.Add("AcceptIP28", Trim(TextBox56.Text))
            appSettings.AppSettings.Settings.Add("AcceptIP29", Trim(TextBox57.Text))
            appSettings.AppSettings.Settings.Add("AcceptIP30", Trim(TextBox58.Text))

            ' The checkbox state is written as "True" or "False".
            appSettings.AppSettings.Settings.Add("EnMemberTestFailWarning", CheckBox38.Checked.ToString)
            ' Lane numbers map to text boxes with an offset of 141: Lane1 is TextBox142 and Lane6
            ' is TextBox147. Values are trimmed just like the IP entries.
            appSettings.AppSettings.Settings.Add("Lane1", Trim(TextBox142.Text))
            appSettings.AppSettings.Settings.Add("Lane2", Trim(TextBox143.Text))
            appSettings.AppSettings.Settings.Add("Lane3", Trim(TextBox144.Text))
            appSettings.AppSettings.Settings.Add("Lane4", Trim(TextBox145.Text))
            appSettings.AppSettings.Settings.Add("Lane5", Trim(TextBox146.Text))
            appSettings.AppSettings.Settings.Add("Lane6", Trim(TextBox147.Text))

            appSettings.AppSettings.Settings.Add("EnRemotePayCoin", CheckBox47.Checked.ToString)

            appSettings.AppSettings.Settings.Add("EnBrarerix_RTSS", Check_EnBrarerix_RTSS.Checked.ToString)

            ' Modified mode writes only the changed settings back to disk. If this throws, the
            ' file is left unchanged and the outer Catch shows the error; none of the later steps
            ' run.
            appSettings.Save(ConfigurationSaveMode.Modified)
            ' Drops the cached appSettings section so the next ConfigurationManager.AppSettings
            ' read gets the saved file instead of the values loaded at startup.
            ConfigurationManager.RefreshSection("appSettings")
            ' Reloads the My.Settings values from storage so they no longer reflect what was
            ' cached before the save.
            My.Settings.Reload()

            ' Called only after the save and refresh, so any configuration InitStart reads already
            ' includes the new values.
            frmMain.InitStart()


            ' Any exception in this block is caught and discarded. A failed description write or
            ' GetParam call therefore does not stop the success message, and it also skips the
            ' remaining writes and GetParam.
            Try
                ' The variable names do not match their roles: i holds the INI section, sec holds
                ' the key name and sDefault holds the value to write.
                Dim i As String
                Dim sec As String
                Dim key As String
                Dim sDefault As String
                Dim pFile As String

                ' Only non-empty descriptions are written. Clearing a description box leaves the
                ' value already in Service.ini untouched rather than erasing it.
                If TextBox_Desc_1.Text <> "" Then
                    i = "System"
                    sec = "IPDesc01"
                    sDefault = TextBox_Desc_1.Text.ToString
                    ' Service.ini is resolved next to the executable, so the descriptions belong
                    ' to this installation's folder, not to the current working directory.
                    pFile = Application.StartupPath & "\" & "Service.ini"
                    ' WritePrivateProfileString writes the value under [System] as key IPDesc01,
                    ' creating the section or key if needed. The other blocks use two-digit keys
                    ' IPDesc02 through IPDesc30, matching TextBox_Desc_2 through TextBox_Desc_30.
                    WritePrivateProfileString(i, sec, sDefault, pFile)
                End If

                If TextBox_Desc_2.Text <> "" Then
                    i = "System"
                    sec = "IPDesc02"
                    sDefault = TextBox_Desc_2.Text.ToString
                    pFile = Application.StartupPath & "\" & "Service.ini"
                    WritePrivateProfileString(i, sec, sDefault, pFile)
                End If

                If TextBox_Desc_3.Text <> "" Then
                    i = "System"
                    sec = "IPDesc03"
                    sDefault = TextBox_Desc_3.Text.ToString
                    pFile = Application.StartupPath & "\" & "Service.ini"
                    WritePrivateProfileString(i, sec, sDefault, pFile)
                End If

                If TextBox_Desc_4.Text <> "" Then
                    i = "System"
                    sec = "IPDesc04"
                    sDefault = TextBox_Desc_4.Text.ToString
                    pFile = Application.StartupPath & "\" & "Service.ini"
                    WritePrivateProfileString(i, sec, sDefault, pFile)
                End If

                If TextBox_Desc_5.Text <> "" Then
                    i = "System"
                    sec = "IPDesc05"
                    sDefault = TextBox_Desc_5.Text.ToString
                    pFile = Application.StartupPath & "\" & "Service.ini"
                    WritePrivateProfileString(i, sec, sDefault, pFile)
                End If

                If TextBox_Desc_6.Text <> "" Then
                    i = "System"
                    sec = "IPDesc06"
                    sDefault = TextBox_Desc_6.Text.ToString
                    pFile = Application.StartupPath & "\" & "Service.ini"
                    WritePrivateProfileString(i, sec, sDefault, pFile)
                End If

                If TextBox_Desc_7.Text <> "" Then
                    i = "System"
                    sec = "IPDesc07"
                    sDefault = TextBox_Desc_7.Text.ToString
                    pFile = Application.StartupPath & "\" & "Service.ini"
                    WritePrivateProfileString(i, sec, sDefault, pFile)
                End If

                If TextBox_Desc_8.Text <> "" Then
                    i = "System"
                    sec = "IPDesc08"
                    sDefault = TextBox_Desc_8.Text.ToString
                    pFile = Application.StartupPath & "\" & "Service.ini"
                    WritePrivateProfileString(i, sec, sDefault, pFile)
                End If

                If TextBox_Desc_9.Text <> "" Then
                    i = "System"
                    sec = "IPDesc09"
                    sDefault = TextBox_Desc_9.Text.ToString
                    pFile = Application.StartupPath & "\" & "Service.ini"
                    WritePrivateProfileString(i, sec, sDefault, pFile)
                End If

                If TextBox_Desc_10.Text <> "" Then
                    i = "System"
                    sec = "IPDesc10"
                    sDefault = TextBox_Desc_10.Text.ToString
                    pFile = Application.StartupPath & "\" & "Service.ini"
                    WritePrivateProfileString(i, sec, sDefault, pFile)
                End If

                If TextBox_Desc_11.Text <> "" Then
                    i = "System"
                    sec = "IPDesc11"
                    sDefault = TextBox_Desc_11.Text.ToString
                    pFile = Application.StartupPath & "\" & "Service.ini"
                    WritePrivateProfileString(i, sec, sDefault, pFile)
                End If

                If TextBox_Desc_12.Text <> "" Then
                    i = "System"
                    sec = "IPDesc12"
                    sDefault = TextBox_Desc_12.Text.ToString
                    pFile = Application.StartupPath & "\" & "Service.ini"
                    WritePrivateProfileString(i, sec, sDefault, pFile)
                End If

                If TextBox_Desc_13.Text <> "" Then
                    i = "System"
                    sec = "IPDesc13"
                    sDefault = TextBox_Desc_13.Text.ToString
                    pFile = Application.StartupPath & "\" & "Service.ini"
                    WritePrivateProfileString(i, sec, sDefault, pFile)
                End If

                If TextBox_Desc_14.Text <> "" Then
                    i = "System"
                    sec = "IPDesc14"
                    sDefault = TextBox_Desc_14.Text.ToString
                    pFile = Application.StartupPath & "\" & "Service.ini"
                    WritePrivateProfileString(i, sec, sDefault, pFile)
                End If

                If TextBox_Desc_15.Text <> "" Then
                    i = "System"
                    sec = "IPDesc15"
                    sDefault = TextBox_Desc_15.Text.ToString
                    pFile = Application.StartupPath & "\" & "Service.ini"
                    WritePrivateProfileString(i, sec, sDefault, pFile)
                End If

                If TextBox_Desc_16.Text <> "" Then
                    i = "System"
                    sec = "IPDesc16"
                    sDefault = TextBox_Desc_16.Text.ToString
                    pFile = Application.StartupPath & "\" & "Service.ini"
                    WritePrivateProfileString(i, sec, sDefault, pFile)
                End If

                If TextBox_Desc_17.Text <> "" Then
                    i = "System"
                    sec = "IPDesc17"
                    sDefault = TextBox_Desc_17.Text.ToString
                    pFile = Application.StartupPath & "\" & "Service.ini"
                    WritePrivateProfileString(i, sec, sDefault, pFile)
                End If

                If TextBox_Desc_18.Text <> "" Then
                    i = "System"
                    sec = "IPDesc18"
                    sDefault = TextBox_Desc_18.Text.ToString
                    pFile = Application.StartupPath & "\" & "Service.ini"
                    WritePrivateProfileString(i, sec, sDefault, pFile)
                End If

                If TextBox_Desc_19.Text <> "" Then
                    i = "System"
                    sec = "IPDesc19"
                    sDefault = TextBox_Desc_19.Text.ToString
                    pFile = Application.StartupPath & "\" & "Service.ini"
                    WritePrivateProfileString(i, sec, sDefault, pFile)
                End If

                If TextBox_Desc_20.Text <> "" Then
                    i = "System"
                    sec = "IPDesc20"
                    sDefault = TextBox_Desc_20.Text.ToString
                    pFile = Application.StartupPath & "\" & "Service.ini"
                    WritePrivateProfileString(i, sec, sDefault, pFile)
                End If

                If TextBox_Desc_21.Text <> "" Then
                    i = "System"
                    sec = "IPDesc21"
                    sDefault = TextBox_Desc_21.Text.ToString
                    pFile = Application.StartupPath & "\" & "Service.ini"
                    WritePrivateProfileString(i, sec, sDefault, pFile)
                End If

                If TextBox_Desc_22.Text <> "" Then
                    i = "System"
                    sec = "IPDesc22"
                    sDefault = TextBox_Desc_22.Text.ToString
                    pFile = Application.StartupPath & "\" & "Service.ini"
                    WritePrivateProfileString(i, sec, sDefault, pFile)
                End If

                If TextBox_Desc_23.Text <> "" Then
                    i = "System"
                    sec = "IPDesc23"
                    sDefault = TextBox_Desc_23.Text.ToString
                    pFile = Application.StartupPath & "\" & "Service.ini"
                    WritePrivateProfileString(i, sec, sDefault, pFile)
                End If

                If TextBox_Desc_24.Text <> "" Then
                    i = "System"
                    sec = "IPDesc24"
                    sDefault = TextBox_Desc_24.Text.ToString
                    pFile = Application.StartupPath & "\" & "Service.ini"
                    WritePrivateProfileString(i, sec, sDefault, pFile)
                End If

                If TextBox_Desc_25.Text <> "" Then
                    i = "System"
                    sec = "IPDesc25"
                    sDefault = TextBox_Desc_25.Text.ToString
                    pFile = Application.StartupPath & "\" & "Service.ini"
                    WritePrivateProfileString(i, sec, sDefault, pFile)
                End If

                If TextBox_Desc_26.Text <> "" Then
                    i = "System"
                    sec = "IPDesc26"
                    sDefault = TextBox_Desc_26.Text.ToString
                    pFile = Application.StartupPath & "\" & "Service.ini"
                    WritePrivateProfileString(i, sec, sDefault, pFile)
                End If

                If TextBox_Desc_27.Text <> "" Then
                    i = "System"
                    sec = "IPDesc27"
                    sDefault = TextBox_Desc_27.Text.ToString
                    pFile = Application.StartupPath & "\" & "Service.ini"
                    WritePrivateProfileString(i, sec, sDefault, pFile)
                End If

                If TextBox_Desc_28.Text <> "" Then
                    i = "System"
                    sec = "IPDesc28"
                    sDefault = TextBox_Desc_28.Text.ToString
                    pFile = Application.StartupPath & "\" & "Service.ini"
                    WritePrivateProfileString(i, sec, sDefault, pFile)
                End If

                If TextBox_Desc_29.Text <> "" Then
                    i = "System"
                    sec = "IPDesc29"
                    sDefault = TextBox_Desc_29.Text.ToString
                    pFile = Application.StartupPath & "\" & "Service.ini"
                    WritePrivateProfileString(i, sec, sDefault, pFile)
                End If

                If TextBox_Desc_30.Text <> "" Then
                    i = "System"
                    sec = "IPDesc30"
                    sDefault = TextBox_Desc_30.Text.ToString
                    pFile = Application.StartupPath & "\" & "Service.ini"
                    WritePrivateProfileString(i, sec, sDefault, pFile)
                End If

                ' Runs only after all the description writes, and only if none of them threw.
                frmMain.GetParam()

            Catch ex As Exception

            End Try


            ' Shown after the config save and InitStart succeed, whatever happened in the INI
            ' block above.
            MsgBox("允許遠端連線設定成功!!", vbExclamation, "成功")

        Catch ex As Exception
            ' Reports failures from opening, saving or refreshing the configuration, or from
            ' InitStart.
            MsgBox(ex.Message.ToString, vbExclamation, "訊息提示")
        End Try

    End Sub


    ''' <summary>
    ''' Saves the four payment-method flags and the e-payment FTP settings, then reloads
    ''' configuration and reinitialises the main form in the same order as the other save handlers.
    ''' </summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        Try

            Dim appSettings As Configuration = ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None)
            ' Removed first so the Add calls below create single fresh entries.
            appSettings.AppSettings.Settings.Remove("EnIPass")
            appSettings.AppSettings.Settings.Remove("EnEasyCard")
            appSettings.AppSettings.Settings.Remove("EnCreditCard")
            appSettings.AppSettings.Settings.Remove("EnNFC")

            appSettings.AppSettings.Settings.Remove("EPayFTP_IP")
            appSettings.AppSettings.Settings.Remove("EPayFTP_ID")
            appSettings.AppSettings.Settings.Remove("EPayFTP_PW")
            appSettings.AppSettings.Settings.Remove("EPayFTP_IP2")

            ' CheckBox18 to CheckBox21 map in order to EnIPass, EnEasyCard, EnCreditCard and
            ' EnNFC, each stored as "True" or "False".
            appSettings.AppSettings.Settings.Add("EnIPass", CheckBox18.Checked.ToString)
            appSettings.AppSettings.Settings.Add("EnEasyCard", CheckBox19.Checked.ToString)
            appSettings.AppSettings.Settings.Add("EnCreditCard", CheckBox20.Checked.ToString)
            appSettings.AppSettings.Settings.Add("EnNFC", CheckBox21.Checked.ToString)

            ' TextBox126 to TextBox129 map in order to EPayFTP_IP, EPayFTP_ID, EPayFTP_PW and
            ' EPayFTP_IP2. Each is trimmed, so leading or trailing spaces typed in the password
            ' box are not kept.
            appSettings.AppSettings.Settings.Add("EPayFTP_IP", Trim(TextBox126.Text))
            appSettings.AppSettings.Settings.Add("EPayFTP_ID", Trim(TextBox127.Text))
            appSettings.AppSettings.Settings.Add("EPayFTP_PW", Trim(TextBox128.Text))
            appSettings.AppSettings.Settings.Add("EPayFTP_IP2", Trim(TextBox129.Text))

            ' The file on disk changes only here. Save, RefreshSection and Reload must run in this
            ' order, or readers may still see the old values.
            appSettings.Save(ConfigurationSaveMode.Modified)
            ConfigurationManager.RefreshSection("appSettings")
            My.Settings.Reload()

            ' Reinitialises the main form so it uses the new payment and FTP values without a
            ' restart.
            frmMain.InitStart()

            ' Shown only if every step above succeeded; any exception goes to the Catch instead.
            MsgBox("電子金流設定儲存成功!!", vbExclamation, "成功")

        Catch ex As Exception
            MsgBox(ex.Message.ToString, vbExclamation, "訊息提示")
        End Try

    End Sub

    ''' <summary>
    ''' Saves the single FTP-client monitoring flag, then reports success or failure in the language
    ''' chosen by gLanguageMode.
    ''' </summary>
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        Try

            Dim appSettings As Configuration = ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None)
            ' Removed and re-added for the same reason as in the other handlers, so the key holds
            ' exactly one "True" or "False" value.
            appSettings.AppSettings.Settings.Remove("EnMonitorFTPClient")

            appSettings.AppSettings.Settings.Add("EnMonitorFTPClient", CheckBox23.Checked.ToString)

            appSettings.Save(ConfigurationSaveMode.Modified)
            ConfigurationManager.RefreshSection("appSettings")
            My.Settings.Reload()

            frmMain.InitStart()

            ' Only "CHT", "CHS" and "EN" are matched. With any other gLanguageMode value the save
            ' still happens, but no message is shown.
            Select Case gLanguageMode
                Case Is = "CHT"
                    MsgBox("儲存成功!!", vbInformation, "訊息提示")
                Case Is = "CHS"
                    MsgBox("保存成功!!", vbInformation, "信息提示")
                Case Is = "EN"
                    MsgBox("Save Complete!!", vbInformation, "Message")
            End Select


        Catch ex As Exception

            ' Uses the same language match as the success path. With an unmatched gLanguageMode
            ' the exception is caught and no message appears, so a failed save gives no visible
            ' sign.
            Select Case gLanguageMode
                Case Is = "CHT"
                    MsgBox(ex.Message.ToString, vbExclamation, "訊息提示")
                Case Is = "CHS"
                    MsgBox(ex.Message.ToString, vbExclamation, "信息提示")
                Case Is = "EN"
                    MsgBox(ex.Message.ToString, vbExclamation, "Message")
            End Select

        End Try
    End Sub

    ''' <summary>
    ''' Reuses Button2's click handler, passing this button as sender, so both buttons share one
    ''' code path.
    ''' </summary>
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        Call Button2_Click(sender, e)
    End Sub

    Private Sub ComboBox5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox5.SelectedIndexChanged
    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        Try

        Catch ex As System.Runtime.InteropServices.COMException

        End Try
    End Sub

End Class
