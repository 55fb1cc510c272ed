Imports Microsoft.Win32

Public Class WindowsStepsTests
    <Fact>
    Public Sub CheckFreeSpaceMatchesOnlyADriveThatIsThere()
        Assert.True(IntFunction.CheckFreeSpace(Path.GetPathRoot(Path.GetTempPath()), 20000))
        Assert.False(IntFunction.CheckFreeSpace("Q:\", 20000))
    End Sub

    <Fact>
    Public Sub CheckUpFrmFindsWhatTheRegistryHolds()
        Dim Found As New CheckUpFrm
        Found.Show()
        Assert.False(Found.btnInstall_FW.Enabled)
        Assert.False(Found.btnInstall_Sql2012.Enabled)
        Assert.False(Found.btnInstall_SqlMS.Enabled)
        Assert.True(Found.btnInstall_Sql2008.Enabled)
        Assert.True(Pump(Function() Found.btnNextStep.Enabled, 5))
        Found.Hide()

        ' Without any SQL Server in the registry, Next stays disabled however often the timer ticks.
        ' Management Studio is still found among the installer's products, by its ProductName.
        Registry.LocalMachine.DeleteSubKeyTree("SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall")
        Registry.LocalMachine.CreateSubKey("SOFTWARE\Classes\Installer\Products\1D2E3F").SetValue("ProductName", "Microsoft SQL Server 2012 Management Studio")
        Dim Empty As New CheckUpFrm
        Empty.Show()
        Assert.True(Empty.btnInstall_Sql2012.Enabled)
        Assert.False(Empty.btnInstall_SqlMS.Enabled)
        Pump(Function() False, 1)
        Assert.False(Empty.btnNextStep.Enabled)
        Empty.Hide()
    End Sub
End Class
