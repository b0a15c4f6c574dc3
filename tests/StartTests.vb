Imports ZenveNo

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests

    ' S1: the main window's Load makes the PhotoIn and Report folders beside the program; without
    ' a dongle CheckKeyPro leaves gHasKeyPro False, and the window closes instead of going on.
    <Fact>
    Public Sub S1_MainWindowEndsWithoutDongle()
        TestProgram.Start()
        Dim folders() As String = {IO.Path.Combine(Application.StartupPath, "PhotoIn"), IO.Path.Combine(Application.StartupPath, "Report")}
        For Each folder As String In folders.Where(AddressOf IO.Directory.Exists)
            IO.Directory.Delete(folder, True)
        Next
        OnUi(Sub()
                 Dim f As New frmMain
                 f.Show()
                 Application.DoEvents()
                 Assert.False(gHasKeyPro)
                 Assert.True(f.IsDisposed)
                 Assert.False(f.OpsToolStripMenuItem.Visible)
             End Sub)
        Assert.True(folders.All(AddressOf IO.Directory.Exists))
    End Sub

    ' S1 through the program's own start: ZenveNo.exe under Mono makes frmMain its main form and,
    ' without a dongle, ends by itself with exit code 0.
    <Fact>
    Public Sub S1_ProgramEndsWithoutDongle()
        Dim exe As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ZenveNo.exe")
        Dim psi As New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False}
        psi.EnvironmentVariables("MONO_IOMAP") = "all"
        Using p As Process = Process.Start(psi)
            Assert.True(p.WaitForExit(60000), "the program did not end")
            Assert.Equal(0, p.ExitCode)
        End Using
    End Sub
End Class
