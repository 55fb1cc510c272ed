''' <summary>
''' Checks the SQL Server steps against the instance named in TestHelpers. TrySQLUser accepts the sa
''' login, and GetDefaultSqlLocation sets MyDBPath to the data folder with a trailing slash.
''' SQLManageFrm's Next stores each field in IntFunction.MyInfo, drops the blank archive line, finds
''' the data folder and opens the licence-mode page. MyDBPath is cleared first so the lookup has to
''' set it.
''' </summary>
Public Class SqlServerTests
    <Fact>
    Public Sub TrySQLUserAcceptsTheRightLogin()
        UseStandIn()
        Assert.True(IntFunction.TrySQLUser())
    End Sub

    <Fact>
    Public Sub GetDefaultSqlLocationFindsTheDataFolder()
        UseStandIn()
        IntFunction.MyInfo.MyDBPath = ""
        IntFunction.GetDefaultSqlLocation()
        Assert.Equal(DataFolder & "/", IntFunction.MyInfo.MyDBPath)
    End Sub

    <Fact>
    Public Sub SQLManageFrmNextStoresTheFieldsAndGoesOn()
        IntFunction.MyInfo.MyDBPath = ""
        Dim Page As New SQLManageFrm
        Page.Show()
        Page.tbInstanceName.Text = Instance
        Page.tbSqlUserName.Text = "sa"
        Page.tbSqlAccountPassword.Text = Password
        Page.tbOperDBName.Text = "operative_page"
        Page.tbArchiveDBs.Lines = {"archive_a", "", "archive_b"}
        Page.btnNextStep.PerformClick()

        With IntFunction.MyInfo
            Assert.Equal(Instance, .MyInstance)
            Assert.Equal(Password, .MySQLPass)
            Assert.Equal("operative_page", .OperativeDB)
            Assert.Equal({"archive_a", "archive_b"}, .GetArchiveDBs.Where(Function(Name) Name IsNot Nothing))
            Assert.Equal(DataFolder & "/", .MyDBPath)
        End With
        Assert.False(Page.Visible)
        Assert.True(WizardForms.FunctionalLimitationsFrm.Visible)
        WizardForms.FunctionalLimitationsFrm.Hide()
    End Sub
End Class
