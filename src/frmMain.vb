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
    End Sub

    ' Reads the settings into the program's globals; the settings screens call it after each save.
    Public Sub InitStart()
        gConnectString = My.Settings.CDConnectionString
    End Sub
End Class
