' Shows and saves reader setup: on load the form copies shared global settings into its controls,
' and the save button writes the controls back into the executable's appSettings. The settings are
' reader ID and IP, scan time, four operating modes, four sensor flags, four remote IPs and three
' tag options. Modes, sensors and remote IPs are numbered 1 to 4 in the file's keys but read from
' indexes 0 to 3 of the global arrays. After saving, the section is refreshed and then the main
' form's start routine runs, so save, refresh and restart must happen in that order.
Imports ZenveNo.IBM
Imports ZenveNo.LLRPClient
Imports System.Data.SqlClient
Imports System.Management
Imports ZenveNo.CommuDll
Imports System.Configuration

Public Class frmLLRP_Setup
    '----- 參數設定: 複數 reader Setup

    Private Sub frmLLRP_Setup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Any exception stops the copying at the failing line with no message, leaving the
        ' remaining controls as they were.
        Try
            ComboBox1.Text = gReaderID1
            text_IP.Text = gReaderIP1
            ' Integer division drops the remainder, so a stored 2500 shows as 2.
            TextBox1.Text = gScanTime \ 1000
            ' Each mode group maps 0, 1 and 2 to its three radio buttons in order; any other value
            ' checks none of them here.
            If gOperMode(0) = 0 Then RadioButton1.Checked = True
            If gOperMode(0) = 1 Then RadioButton2.Checked = True
            If gOperMode(0) = 2 Then RadioButton3.Checked = True

            If gOperMode(1) = 0 Then RadioButton4.Checked = True
            If gOperMode(1) = 1 Then RadioButton5.Checked = True
            If gOperMode(1) = 2 Then RadioButton6.Checked = True

            If gOperMode(2) = 0 Then RadioButton7.Checked = True
            If gOperMode(2) = 1 Then RadioButton8.Checked = True
            If gOperMode(2) = 2 Then RadioButton9.Checked = True

            If gOperMode(3) = 0 Then RadioButton10.Checked = True
            If gOperMode(3) = 1 Then RadioButton11.Checked = True
            If gOperMode(3) = 2 Then RadioButton12.Checked = True


            ' Any nonzero sensor value checks the box, and only 0 clears it.
            If gEnSensor(0) = 0 Then CheckBox1.Checked = False Else CheckBox1.Checked = True
            If gEnSensor(1) = 0 Then CheckBox2.Checked = False Else CheckBox2.Checked = True
            If gEnSensor(2) = 0 Then CheckBox3.Checked = False Else CheckBox3.Checked = True
            If gEnSensor(3) = 0 Then CheckBox4.Checked = False Else CheckBox4.Checked = True

            Text_RIP1.Text = gLLRP_RemoteIP(0)
            Text_RIP2.Text = gLLRP_RemoteIP(1)
            Text_RIP3.Text = gLLRP_RemoteIP(2)
            Text_RIP4.Text = gLLRP_RemoteIP(3)

            ' Nonzero means on for both options, matching the "1" or "0" that the save button
            ' writes.
            If gJustMember <> 0 Then CheckBox5.Checked = True Else CheckBox5.Checked = False
            If gSingleOldTag <> 0 Then CheckBox6.Checked = True Else CheckBox6.Checked = False
            TextBox2.Text = gResetTagTimeMin
        Catch ex As Exception

        End Try


    End Sub

    Private Sub RadioButton19_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton7.CheckedChanged

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            ' ConfigurationUserLevel.None opens the configuration file beside the executable, not
            ' a per-user file.
            Dim config = ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None)

            ' Here is were we remove the existing app setting
            config.AppSettings.Settings.Remove("ReaderID1")
            ' Removing each key before adding it makes each Add below write a single fresh value;
            ' Add on a key still present would combine the new value with the old one.
            config.AppSettings.Settings.Remove("ReaderIP1")
            config.AppSettings.Settings.Remove("ScanTime")
            config.AppSettings.Settings.Remove("OperMode1")
            config.AppSettings.Settings.Remove("OperMode2")
            config.AppSettings.Settings.Remove("OperMode3")
            config.AppSettings.Settings.Remove("OperMode4")

            config.AppSettings.Settings.Remove("EnSensor1")
            config.AppSettings.Settings.Remove("EnSensor2")
            config.AppSettings.Settings.Remove("EnSensor3")
            config.AppSettings.Settings.Remove("EnSensor4")

            config.AppSettings.Settings.Remove("LLRP_RemoteIP1")
            config.AppSettings.Settings.Remove("LLRP_RemoteIP2")
            config.AppSettings.Settings.Remove("LLRP_RemoteIP3")
            config.AppSettings.Settings.Remove("LLRP_RemoteIP4")

            config.AppSettings.Settings.Remove("JustMember")
            config.AppSettings.Settings.Remove("ResetTagTimeMin")
            config.AppSettings.Settings.Remove("SingleOldTag")

            config.AppSettings.Settings.Add("ReaderID1", ComboBox1.Text)
            config.AppSettings.Settings.Add("ReaderIP1", text_IP.Text)
            ' The scan time is saved exactly as typed, with no numeric check.
            config.AppSettings.Settings.Add("ScanTime", TextBox1.Text)
            ' If no radio button in a group is checked, that group's key was removed above and
            ' nothing adds it back, so the key disappears from the file.
            If RadioButton1.Checked = True Then config.AppSettings.Settings.Add("OperMode1", "0")
            If RadioButton2.Checked = True Then config.AppSettings.Settings.Add("OperMode1", "1")
            If RadioButton3.Checked = True Then config.AppSettings.Settings.Add("OperMode1", "2")

            If RadioButton4.Checked = True Then config.AppSettings.Settings.Add("OperMode2", "0")
            If RadioButton5.Checked = True Then config.AppSettings.Settings.Add("OperMode2", "1")
            If RadioButton6.Checked = True Then config.AppSettings.Settings.Add("OperMode2", "2")

            If RadioButton7.Checked = True Then config.AppSettings.Settings.Add("OperMode3", "0")
            If RadioButton8.Checked = True Then config.AppSettings.Settings.Add("OperMode3", "1")
            If RadioButton9.Checked = True Then config.AppSettings.Settings.Add("OperMode3", "2")

            If RadioButton10.Checked = True Then config.AppSettings.Settings.Add("OperMode4", "0")
            If RadioButton11.Checked = True Then config.AppSettings.Settings.Add("OperMode4", "1")
            If RadioButton12.Checked = True Then config.AppSettings.Settings.Add("OperMode4", "2")

            ' Sensors are written as "1" or "0", which the load handler reads back as nonzero or
            ' zero.
            If CheckBox1.Checked = True Then config.AppSettings.Settings.Add("EnSensor1", "1") Else config.AppSettings.Settings.Add("EnSensor1", "0")
            If CheckBox2.Checked = True Then config.AppSettings.Settings.Add("EnSensor2", "1") Else config.AppSettings.Settings.Add("EnSensor2", "0")
            If CheckBox3.Checked = True Then config.AppSettings.Settings.Add("EnSensor3", "1") Else config.AppSettings.Settings.Add("EnSensor3", "0")
            If CheckBox4.Checked = True Then config.AppSettings.Settings.Add("EnSensor4", "1") Else config.AppSettings.Settings.Add("EnSensor4", "0")

            config.AppSettings.Settings.Add("LLRP_RemoteIP1", Text_RIP1.Text)
            config.AppSettings.Settings.Add("LLRP_RemoteIP2", Text_RIP2.Text)
            config.AppSettings.Settings.Add("LLRP_RemoteIP3", Text_RIP3.Text)
            config.AppSettings.Settings.Add("LLRP_RemoteIP4", Text_RIP4.Text)

            If CheckBox5.Checked = True Then 'just member
                config.AppSettings.Settings.Add("JustMember", "1")
            Else
                config.AppSettings.Settings.Add("JustMember", "0")
            End If

            If CheckBox6.Checked = True Then
                config.AppSettings.Settings.Add("SingleOldTag", "1")
            Else
                config.AppSettings.Settings.Add("SingleOldTag", "0")
            End If


            ' Val reads the leading number, so "5" saves "5", while "", "abc", "0" or "-3" save
            ' "1"; text such as "3x" passes the test and is stored as typed.
            If Val(TextBox2.Text) > 0 Then
                config.AppSettings.Settings.Add("ResetTagTimeMin", TextBox2.Text)
            Else
                config.AppSettings.Settings.Add("ResetTagTimeMin", "1")
            End If

            ' Modified mode writes only the entries that changed.
            config.Save(ConfigurationSaveMode.Modified)
            ' Without the refresh, ConfigurationManager.AppSettings would keep returning the
            ' cached old values for the rest of the run.
            ConfigurationManager.RefreshSection("appSettings")
            My.Settings.Reload()

            ' The restart runs after the refresh, so anything it reads from appSettings sees the
            ' values just saved.
            frmMain.InitStart()
            MsgBox("儲存成功!!", vbOKOnly + vbInformation, "訊息提示")
        Catch ex As Exception
            ' An error before Save leaves the file unchanged; an error from InitStart comes after
            ' the file is already written.
            MsgBox(ex.Message.ToString(), vbOKOnly + vbExclamation, "訊息提示")
        End Try
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged

    End Sub

End Class
