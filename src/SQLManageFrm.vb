''' <summary>
''' Wizard step for the SQL Server instance, the login and the database names. Next checks the login
''' and finds the data folder before the licence-mode step.
''' </summary>
Public Class SQLManageFrm

    Private Sub BtnStepBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStepBack.Click
        Me.btnStepBack.Image = My.Resources.button_nextbackquit_pressed
        Me.Hide()
        PlacementFrm.Show()
    End Sub

    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.btnExit.Image = My.Resources.button_nextbackquit_pressed
        Me.Close()
    End Sub

    Private Sub SQLManageFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GlobalizationClass.LocalizeForm(Me)
        AddHandler Me.FormClosing, AddressOf IntFunction.ClosingMethod

        For Each btn As Button In Me.SplitContainer1.Panel2.Controls
            AddHandler btn.MouseMove, AddressOf IntFunction.MouseMoveHandler
            AddHandler btn.MouseLeave, AddressOf IntFunction.MouseLeaveHandler
            System.Threading.Thread.Sleep(1)
        Next

        tbInstanceName.Text = MyInfo.MyInstance
        tbSqlUserName.Text = MyInfo.MySQLUser
        tbSqlAccountPassword.Text = MyInfo.MySQLPass
        tbOperDBName.Text = MyInfo.OperativeDB
        tbArchiveDBs.Lines = MyInfo.GetArchiveDBs.Where(Function(name) Not String.IsNullOrEmpty(name)).ToArray
    End Sub

    Private Sub BtnNextStep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNextStep.Click
        Me.btnNextStep.Image = My.Resources.button_nextbackquit_pressed
        MyInfo.MyInstance = tbInstanceName.Text
        MyInfo.MySQLUser = tbSqlUserName.Text
        MyInfo.MySQLPass = tbSqlAccountPassword.Text
        MyInfo.OperativeDB = tbOperDBName.Text
        ' One archive name a line; SetupInfo keeps 14 slots, so later lines are not stored.
        Dim ArchiveNames() As String = tbArchiveDBs.Lines.Where(Function(name) name.Trim > "").ToArray
        For Index As Integer = 0 To 13
            MyInfo(Index) = If(Index < ArchiveNames.Length, ArchiveNames(Index).Trim, Nothing)
        Next
        ' TrySQLUser shows the server's message itself when the login fails; the page then stays.
        If Not IntFunction.TrySQLUser() Then Exit Sub
        IntFunction.GetDefaultSqlLocation()
        Me.Hide()
        FunctionalLimitationsFrm.Show()
    End Sub
End Class
