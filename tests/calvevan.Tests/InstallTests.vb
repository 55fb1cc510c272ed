''' <summary>
''' Runs the installation end to end against the SQL Server named in TestHelpers. Prepare fills the
''' shared IntFunction.MyInfo and the licence-mode page as the earlier pages would, and Install
''' shows InstallFrm and pumps messages until it hides. Each test then checks the files copied to a
''' unique temp folder, the .mdf and .ldf files in DataFolder, the shortcuts, and whether
''' CompliteFrm or ErrDlgFrm ends up shown. MyInfo and the default form instances are shared between
''' tests, so Prepare resets their errors and pages every time.
''' </summary>
Public Class InstallTests
    ''' <summary>
    ''' A new GUID for each test instance keeps install folders from colliding.
    ''' </summary>
    Private ReadOnly InstallPath As String = Path.Combine(Path.GetTempPath(), "calvevan-install-" & Guid.NewGuid.ToString("N"))
    ''' <summary>
    ''' Not ReadOnly, because tests set it to Nothing to leave the licence missing.
    ''' </summary>
    Private License As Byte() = {&H4C, &H49, &H43, 0, &HFF}

    ''' <summary>
    ''' Runs InstallFrm, as the licence-mode page shows it, until its timer hides it.
    ''' </summary>
    Private Sub Install(ByVal FullMode As Boolean, ByVal SrcPath As String, ByVal OperativeDB As String, ByVal ParamArray Archives() As String)
        Prepare(FullMode, SrcPath, OperativeDB, Archives)
        Dim Frm As New InstallFrm
        Frm.Show()
        ' Pump gives up after 60 seconds, so a stuck install fails the test instead of hanging it.
        Assert.True(Pump(Function() Not Frm.Visible))
    End Sub

    ''' <summary>
    ''' Sets what the earlier pages store, with no error recorded yet and no error page loaded.
    ''' </summary>
    Private Sub Prepare(ByVal FullMode As Boolean, ByVal SrcPath As String, ByVal OperativeDB As String, ByVal Archives() As String)
        ' English culture, so the asserted message and shortcut texts match.
        Application.CurrentCulture = New Globalization.CultureInfo("en-US")
        UseStandIn()
        With IntFunction.MyInfo
            .MySrcPath = SrcPath
            .MyInstallPath = InstallPath
            ' The trailing "/" is needed because RestoreDatabase appends the database name
            ' directly.
            .MyDBPath = DataFolder & "/"
            .OperativeDB = OperativeDB
            .LicenseBinaryData = License
        End With
        ' All 14 slots are written, clearing archive names left by earlier tests.
        For Index As Integer = 0 To 13
            IntFunction.MyInfo(Index) = If(Index < Archives.Length, Archives(Index), Nothing)
        Next
        ' The worker reads this option when it is created.
        WizardForms.FunctionalLimitationsFrm.RBFull.Checked = FullMode
        IntFunction.MyInfo.GetErrMsg.Clear()
        IntFunction.MyInfo.GetErrDump.Clear()
        WizardForms.CompliteFrm.Hide()
        ' Assigning Nothing to a My.Forms instance disposes it, so a fresh error page is built and
        ' holds only this test's items.
        WizardForms.ErrDlgFrm = Nothing
    End Sub

    Private Function DistBin() As String
        ' Ends with a separator, as the copy loop's relative names require.
        Return Path.Combine(StubsFolder, "dist") & "\Bin\"
    End Function

    <Fact>
    Public Sub FullInstallCopiesRestoresLicensesAndMakesShortcuts()
        Dim LicenseFile As String = InstallPath & ".lic"
        File.WriteAllBytes(LicenseFile, License)
        ' Prepare copies this Nothing into LicenseBinaryData, so only the page's reading of the
        ' file can supply the licence.
        License = Nothing ' the licence reaches MyInfo only through the page
        Prepare(True, DistBin, "oper_full", {"arch_full1", "arch_full2"})
        WizardForms.FunctionalLimitationsFrm.Show()
        WizardForms.FunctionalLimitationsFrm.TextBox1.Text = LicenseFile
        ' Browsing again and cancelling keeps the chosen file.
        Dim Cancel As New Timer With {.Interval = 50}
        ' PerformClick blocks inside ShowDialog; this timer ticks in the modal loop and cancels
        ' the dialog.
        AddHandler Cancel.Tick, Sub()
                                    Dim Dialog As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(F) F.Modal)
                                    If Dialog IsNot Nothing Then
                                        Cancel.Stop()
                                        Dialog.DialogResult = DialogResult.Cancel
                                    End If
                                End Sub
        Cancel.Start()
        WizardForms.FunctionalLimitationsFrm.btnBrowseLicense.PerformClick()
        Cancel.Dispose()
        Assert.Equal(LicenseFile, WizardForms.FunctionalLimitationsFrm.TextBox1.Text)
        WizardForms.FunctionalLimitationsFrm.btnInstall.PerformClick()
        Dim Frm As InstallFrm = WizardForms.InstallFrm
        Assert.True(Pump(Function() Not Frm.Visible))

        Assert.True(WizardForms.CompliteFrm.Visible)
        ' Value equal to Maximum shows that the step count worked out in DoSetup matched the steps
        ' taken.
        Assert.Equal(Frm.ProgressBar1.Maximum, Frm.ProgressBar1.Value)
        For Each Name As String In {"Edocs.exe", "Help.chm", "operative.bak", "archive.bak"}
            Assert.True(File.Exists(Path.Combine(InstallPath, Name)), Name)
        Next
        For Each DB As String In {"oper_full", "arch_full1", "arch_full2"}
            Assert.True(File.Exists(Path.Combine(DataFolder, DB & ".mdf")), DB)
            Assert.True(File.Exists(Path.Combine(DataFolder, DB & "_log.ldf")), DB)
        Next
        Assert.Contains("4c494300ff", File.ReadAllText(Path.Combine(DataFolder, "oper_full.mdf")))
        Dim Desktop As String = File.ReadAllText(Path.Combine(FileIO.SpecialDirectories.Desktop, "bb workspace.lnk"))
        Assert.Contains("Target=" & InstallPath & "\Edocs.exe", Desktop)
        Dim Group As String = Path.Combine(FileIO.SpecialDirectories.Programs, "bb workspace")
        Assert.True(File.Exists(Path.Combine(Group, "bb workspace.lnk")))
        Assert.Contains("Target=" & InstallPath & "\Help.chm", File.ReadAllText(Path.Combine(Group, "bb workspace Help.lnk")))
    End Sub

    <Fact>
    Public Sub TrialInstallWritesNoLicense()
        Install(False, DistBin, "oper_trial")

        Assert.True(WizardForms.CompliteFrm.Visible)
        Assert.DoesNotContain("hex", File.ReadAllText(Path.Combine(DataFolder, "oper_trial.mdf")))
    End Sub

    <Fact>
    Public Sub MissingBackupEndsOnErrDlgFrmWithTheServersError()
        ' A source folder without .bak files, so the first RESTORE fails after validation and
        ' copying.
        Dim NoBackups As String = InstallPath & "-src"
        Directory.CreateDirectory(NoBackups)
        File.WriteAllText(Path.Combine(NoBackups, "Edocs.exe"), "")

        ' The dump is written whatever the current folder is.
        Dim StartFolder As String = CurDir()
        ChDir(NoBackups)
        Install(False, NoBackups & "\", "oper_missing")
        ChDir(StartFolder)

        Assert.True(WizardForms.ErrDlgFrm.Visible)
        ' Single confirms that exactly one error was recorded; the run stopped at the first
        ' restore.
        Dim Item As ListViewItem = WizardForms.ErrDlgFrm.ListView1.Items.Cast(Of ListViewItem).Single
        Assert.StartsWith("Cannot open backup device", Item.Text)
        Assert.Equal(IntFunction.MyInfo.GetErrMsg, {Item.Text})
        Assert.Equal(IntFunction.MyInfo.GetErrDump, {CStr(Item.Tag)})
        ' Tag holds the dump file's path, and the dump contains the message.
        Assert.Contains(Item.Text, File.ReadAllText(Item.Tag))
        Assert.False(File.Exists(Path.Combine(DataFolder, "oper_missing.mdf")))
    End Sub

    <Fact>
    Public Sub FullInstallWithoutLicenseDataStopsBeforeCopying()
        License = Nothing
        Install(True, DistBin, "oper_nolicense")

        Assert.True(WizardForms.ErrDlgFrm.Visible)
        Assert.Contains("An installation setting is missing: License", IntFunction.MyInfo.GetErrMsg)
        ' The install folder is never created because validation throws before the copy loop.
        Assert.False(Directory.Exists(InstallPath))
    End Sub
End Class
