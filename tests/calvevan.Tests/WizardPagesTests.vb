Public Class WizardPagesTests
    <Fact>
    Public Sub WelcomeFrmShowsTheRequirementsAndReqFrmGoesBack()
        ' WelcomeFrm's Load shows the language dialog modally; the timer answers it as a user does.
        Dim Answer As New Timer With {.Interval = 50}
        AddHandler Answer.Tick, Sub()
                                    If WizardForms.LanguageSelectionDialog.Visible Then
                                        Answer.Stop()
                                        WizardForms.LanguageSelectionDialog.ComboBox1.SelectedIndex = 0
                                        WizardForms.LanguageSelectionDialog.OK_Button.PerformClick()
                                    End If
                                End Sub
        Answer.Start()
        ' Started from another folder, the page still reads its version from the program's file.
        ' An error in Load is recorded, not left to Mono's modal error dialog.
        Dim LoadError As Exception = Nothing
        Dim Record As Threading.ThreadExceptionEventHandler = Sub(Sender, E) LoadError = E.Exception
        AddHandler Application.ThreadException, Record
        Dim StartFolder As String = CurDir()
        ChDir(Path.GetTempPath())
        WizardForms.WelcomeFrm.Show()
        ChDir(StartFolder)
        RemoveHandler Application.ThreadException, Record
        Answer.Dispose()
        Assert.Null(LoadError)
        Assert.EndsWith(Diagnostics.FileVersionInfo.GetVersionInfo(GetType(WelcomeFrm).Assembly.Location).ProductVersion, WizardForms.WelcomeFrm.lblVersion.Text)

        WizardForms.WelcomeFrm.btnPrerequres.PerformClick()
        Assert.False(WizardForms.WelcomeFrm.Visible)
        Assert.True(WizardForms.ReqFrm.Visible)

        WizardForms.ReqFrm.btnNextStep.PerformClick()
        Assert.False(WizardForms.ReqFrm.Visible)
        Assert.True(WizardForms.WelcomeFrm.Visible)
        WizardForms.WelcomeFrm.Hide()
    End Sub

    <Fact>
    Public Sub LicenseFrmAcceptGoesToCheckUpFrm()
        WizardForms.LicenseFrm.Show()
        WizardForms.LicenseFrm.btnAssume.PerformClick()

        Assert.False(WizardForms.LicenseFrm.Visible)
        Assert.True(WizardForms.CheckUpFrm.Visible)
        WizardForms.CheckUpFrm.Hide()
    End Sub
End Class
